Option Strict On
Option Explicit On


Namespace RS_CALSAVOCommon
    
    ''' <summary>
    ''' An endpoint in the application's configuration file must reference this ConfigurationName;
    ''' the VB namespace of the interface plays no part in that lookup. All Action URIs share one
    ''' base, so they must agree with the server's contract name and namespace, not with the
    ''' client-side namespace PelnoVik.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVOCommon.ISDFCommonService")>  _
    Public Interface ISDFCommonService
        
        ''' <summary>
        ''' Every operation here follows the same three-attribute pattern. The Action and
        ''' ReplyAction URIs are what the server dispatches on, so changing either string, even only
        ''' its case, breaks the call while the code still compiles. The fault contract's Name and
        ''' Namespace must match the detail element the server sends. If they drift, errors surface
        ''' as a plain FaultException instead of FaultException(Of ServiceFault).
        ''' XmlSerializerFormat sends the request and reply through XmlSerializer, and
        ''' SupportFaults:=true makes the ServiceFault detail use XmlSerializer as well instead of
        ''' the data contract serializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetCity", ReplyAction:="http://tempuri.org/ISDFCommonService/GetCityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetCityServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCity(ByVal request As GetCityRequest) As GetCityResponse
        
        ''' <summary>
        ''' Request and response travel as wrapper message types. A field added on the server is
        ''' seen here only once the matching wrapper class carries it. XmlSerializer skips elements
        ''' it does not know, so such a field is silently lost rather than raising an error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/UpdateCompany", ReplyAction:="http://tempuri.org/ISDFCommonService/UpdateCompanyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/UpdateCompanyServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCompany(ByVal request As UpdateCompanyRequest) As UpdateCompanyResponse
        
        ''' <summary>
        ''' GetCompany and GetCompanyByID below are separate operations with their own Actions and
        ''' wrapper types. The server routes on the whole Action string, so a request sent through
        ''' one method can never reach the other. The client picks between them only by which method
        ''' it calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetCompany", ReplyAction:="http://tempuri.org/ISDFCommonService/GetCompanyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetCompanyServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCompany(ByVal request As GetCompanyRequest) As GetCompanyResponse
        
        ''' <summary>
        ''' The fault Action of each operation is the operation URI followed by "ServiceFaultFault",
        ''' here ".../GetCompanyByID" plus that suffix. Replies and faults can be matched to this
        ''' call only while the operation name, the reply suffix "Response" and the fault suffix
        ''' stay in step.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetCompanyByID", ReplyAction:="http://tempuri.org/ISDFCommonService/GetCompanyByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetCompanyByIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCompanyByID(ByVal request As GetCompanyByIDRequest) As GetCompanyByIDResponse
        
        ''' <summary>
        ''' Actions are compared as whole strings, never as prefixes. ".../GetCurrency" therefore
        ''' does not also answer for ".../GetCurrencyLookUp" or ".../GetAllCurrency". If an
        ''' attribute block is copied from a neighbour, all three URIs must be edited, or the call
        ''' goes to the wrong operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetCurrency", ReplyAction:="http://tempuri.org/ISDFCommonService/GetCurrencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetCurrencyServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurrency(ByVal request As GetCurrencyRequest) As GetCurrencyResponse
        
        ''' <summary>
        ''' The capital U in "LookUp" appears in the VB name and in all three URIs, and
        ''' GetLookUpDataDynamically spells it the same way. Renaming only the VB method leaves the
        ''' wire unchanged, because the explicit Action, not the method name, decides where the call
        ''' is dispatched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetCurrencyLookUp", ReplyAction:="http://tempuri.org/ISDFCommonService/GetCurrencyLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetCurrencyLookUpServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurrencyLookUp(ByVal request As GetCurrencyLookUpRequest) As GetCurrencyLookUpResponse
        
        ''' <summary>
        ''' Every call through this interface is synchronous. No asynchronous variant is declared,
        ''' so the calling thread waits for the reply. If none arrives within the binding's send
        ''' timeout, a TimeoutException is raised rather than a fault, so callers must handle both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetAllCurrency", ReplyAction:="http://tempuri.org/ISDFCommonService/GetAllCurrencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetAllCurrencyServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAllCurrency(ByVal request As GetAllCurrencyRequest) As GetAllCurrencyResponse
        
        ''' <summary>
        ''' The fault detail namespace under schemas.datacontract.org differs from the tempuri.org
        ''' base used by the Actions. One names the detail element and the other routes the message.
        ''' Merging them into one namespace would break fault matching while routing still works.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetCountry", ReplyAction:="http://tempuri.org/ISDFCommonService/GetCountryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetCountryServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCountry(ByVal request As GetCountryRequest) As GetCountryResponse
        
        ''' <summary>
        ''' All operations share the single ServiceFault detail type. A change to its shape
        ''' therefore affects error handling for every operation at once, and it must agree with
        ''' what the server puts into every fault it sends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetCommonHoliday", ReplyAction:="http://tempuri.org/ISDFCommonService/GetCommonHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetCommonHolidayServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCommonHoliday(ByVal request As GetCommonHolidayRequest) As GetCommonHolidayResponse
        
        ''' <summary>
        ''' AddCommonHoliday returns a response wrapper, while DeleteCommonHoliday below returns
        ''' nothing, so code that treats add and delete alike must handle the two shapes separately.
        ''' Both are still request and reply, and both can throw FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/AddCommonHoliday", ReplyAction:="http://tempuri.org/ISDFCommonService/AddCommonHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/AddCommonHolidayServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddCommonHoliday(ByVal request As AddCommonHolidayRequest) As AddCommonHolidayResponse
        
        ''' <summary>
        ''' Unlike the other operations, this one takes a bare Date instead of a request wrapper and
        ''' returns nothing. It is not marked one-way, so the caller still blocks until the server
        ''' replies, and a ServiceFault can still be thrown from the call. The Date is written as an
        ''' XML dateTime, so its time of day and its Kind travel with it. A value with a stray time
        ''' part, or with a local Kind that adds an offset, is sent differently from a plain
        ''' midnight value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/DeleteCommonHoliday", ReplyAction:="http://tempuri.org/ISDFCommonService/DeleteCommonHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/DeleteCommonHolidayServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub DeleteCommonHoliday(ByVal HolidayDate As Date)
        
        ''' <summary>
        ''' FaultException(Of ServiceFault) derives from FaultException. A Catch for the typed fault
        ''' must therefore come before any Catch for plain FaultException. In the reverse order the
        ''' typed handler is never reached and the ServiceFault detail goes unread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetCommonHolidayByHol", ReplyAction:="http://tempuri.org/ISDFCommonService/GetCommonHolidayByHolResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetCommonHolidayByHolServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCommonHolidayByHol(ByVal request As GetCommonHolidayByHolRequest) As GetCommonHolidayByHolResponse
        
        ''' <summary>
        ''' The order of methods in this interface plays no part in dispatch, so a new operation can
        ''' go anywhere. It still needs all three attributes in the same form as this one, or it
        ''' lacks its routing Action, its typed fault or the XmlSerializer format that the others
        ''' use.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetHoliday", ReplyAction:="http://tempuri.org/ISDFCommonService/GetHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetHolidayServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHoliday(ByVal request As GetHolidayRequest) As GetHolidayResponse
        
        ''' <summary>
        ''' The Action travels with the message: under SOAP 1.1 as the SOAPAction HTTP header, and
        ''' under SOAP 1.2 in the message headers or content type. In either case the server reads
        ''' the full string shown here, so a stray space or changed slash breaks the call just as a
        ''' renamed word does.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/UpdateHolidayDesc", ReplyAction:="http://tempuri.org/ISDFCommonService/UpdateHolidayDescResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/UpdateHolidayDescServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateHolidayDesc(ByVal request As UpdateHolidayDescRequest) As UpdateHolidayDescResponse
        
        ''' <summary>
        ''' AddPublicHoliday and AddSecurityHoliday further down are distinct operations with
        ''' distinct wrapper types. A request built for one cannot be passed to the other, and each
        ''' is sent to its own server operation by its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/AddPublicHoliday", ReplyAction:="http://tempuri.org/ISDFCommonService/AddPublicHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/AddPublicHolidayServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddPublicHoliday(ByVal request As AddPublicHolidayRequest) As AddPublicHolidayResponse
        
        ''' <summary>
        ''' DeletePublicHoliday takes and returns wrapper types, unlike DeleteCommonHoliday, which
        ''' takes a bare Date. All input for this call travels inside DeletePublicHolidayRequest, so
        ''' what is sent is set by that class and not by this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/DeletePublicHoliday", ReplyAction:="http://tempuri.org/ISDFCommonService/DeletePublicHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/DeletePublicHolidayServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeletePublicHoliday(ByVal request As DeletePublicHolidayRequest) As DeletePublicHolidayResponse
        
        ''' <summary>
        ''' The mixed capitalisation in this name is part of the Action URI and must be kept exactly
        ''' as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetHolidayByCountryIDBYStateBYDate", ReplyAction:="http://tempuri.org/ISDFCommonService/GetHolidayByCountryIDBYStateBYDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetHolidayByCountryIDBYStateBYDateServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHolidayByCountryIDBYStateBYDate(ByVal request As GetHolidayByCountryIDBYStateBYDateRequest) As GetHolidayByCountryIDBYStateBYDateResponse
        
        ''' <summary>
        ''' The "Hol" ending is part of the operation URI, the reply URI and the fault Action alike.
        ''' Changing any one of them here without a matching change on the server still compiles,
        ''' but the call no longer reaches the intended operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetHolidayByCountryHol", ReplyAction:="http://tempuri.org/ISDFCommonService/GetHolidayByCountryHolResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetHolidayByCountryHolServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHolidayByCountryHol(ByVal request As GetHolidayByCountryHolRequest) As GetHolidayByCountryHolResponse
        
        ''' <summary>
        ''' The digit in Get3YrsHoliday is part of all three URIs. The VB name is legal because the
        ''' digit is not its first character. A rename of the method is harmless only while the URIs
        ''' stay exactly as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/Get3YrsHoliday", ReplyAction:="http://tempuri.org/ISDFCommonService/Get3YrsHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/Get3YrsHolidayServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get3YrsHoliday(ByVal request As Get3YrsHolidayRequest) As Get3YrsHolidayResponse
        
        ''' <summary>
        ''' A ServiceFault does not leave the client channel unusable, so after catching one the
        ''' same client can make further calls. A communication failure, by contrast, can put the
        ''' channel into the Faulted state, after which it must be aborted and a new one created.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetState", ReplyAction:="http://tempuri.org/ISDFCommonService/GetStateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetStateServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetState(ByVal request As GetStateRequest) As GetStateResponse
        
        ''' <summary>
        ''' GetSectorKLSE and GetKLSESectorBySector below put the same words in a different order.
        ''' Because the Action is matched exactly, swapping their attribute blocks still compiles
        ''' but sends each request to the other operation, where its wrapper does not fit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetSectorKLSE", ReplyAction:="http://tempuri.org/ISDFCommonService/GetSectorKLSEResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetSectorKLSEServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSectorKLSE(ByVal request As GetSectorKLSERequest) As GetSectorKLSEResponse
        
        ''' <summary>
        ''' XmlSerializer reads and writes this operation's request and reply. The wrapper classes
        ''' therefore need a public parameterless constructor and public read-write members for
        ''' everything that is to cross the wire. Get-only properties other than collections are
        ''' skipped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetKLSESectorBySector", ReplyAction:="http://tempuri.org/ISDFCommonService/GetKLSESectorBySectorResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetKLSESectorBySectorServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetKLSESectorBySector(ByVal request As GetKLSESectorBySectorRequest) As GetKLSESectorBySectorResponse
        
        ''' <summary>
        ''' The lower-case "by" in this name is part of all three URIs. It must not be changed to
        ''' "By" to match neighbouring names such as GetCompanyByID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetSectorDetailsbySectorList", ReplyAction:="http://tempuri.org/ISDFCommonService/GetSectorDetailsbySectorListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetSectorDetailsbySectorListServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSectorDetailsbySectorList(ByVal request As GetSectorDetailsbySectorListRequest) As GetSectorDetailsbySectorListResponse
        
        ''' <summary>
        ''' The doubled "FaultFault" in the fault Action comes from WCF's naming rule: the operation
        ''' Action, then the detail type name "ServiceFault", then "Fault". For this operation that
        ''' gives ".../GetInternalSectorServiceFaultFault", and the repetition must stay.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetInternalSector", ReplyAction:="http://tempuri.org/ISDFCommonService/GetInternalSectorResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetInternalSectorServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetInternalSector(ByVal request As GetInternalSectorRequest) As GetInternalSectorResponse
        
        ''' <summary>
        ''' XmlSerializer builds a serializer for each wrapper type the first time it is needed. The
        ''' first call of an operation can therefore take noticeably longer than later calls with
        ''' the same request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetDataTypes", ReplyAction:="http://tempuri.org/ISDFCommonService/GetDataTypesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetDataTypesServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataTypes(ByVal request As GetDataTypesRequest) As GetDataTypesResponse
        
        ''' <summary>
        ''' The lower-case prefix in this name is part of the Action URI and must be kept exactly as
        ''' written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetaaDORDAVIOExchangeCalsavo", ReplyAction:="http://tempuri.org/ISDFCommonService/GetaaDORDAVIOExchangeCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetaaDORDAVIOExchangeCalsavoServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOExchangeCalsavo(ByVal request As GetaaDORDAVIOExchangeCalsavoRequest) As GetaaDORDAVIOExchangeCalsavoResponse
        
        ''' <summary>
        ''' This fault Action is split over two lines by string concatenation. The joined text must
        ''' still end in "ServiceFaultFault" like the others, or it no longer lines up with the
        ''' fault the server declares for this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetaaDORDAVIOExchangeCalsavoByExchangeCode", ReplyAction:="http://tempuri.org/ISDFCommonService/GetaaDORDAVIOExchangeCalsavoByExchangeCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetaaDORDAVIOExchangeCalsavoByExchangeCodeServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOExchangeCalsavoByExchangeCode(ByVal request As GetaaDORDAVIOExchangeCalsavoByExchangeCodeRequest) As GetaaDORDAVIOExchangeCalsavoByExchangeCodeResponse
        
        ''' <summary>
        ''' AddSecurityHoliday uses the same fault type and namespace as every other operation. A
        ''' fault from it is caught by the same FaultException(Of ServiceFault) handler, so the
        ''' exception type alone does not tell which operation failed, only the call site does.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/AddSecurityHoliday", ReplyAction:="http://tempuri.org/ISDFCommonService/AddSecurityHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/AddSecurityHolidayServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddSecurityHoliday(ByVal request As AddSecurityHolidayRequest) As AddSecurityHolidayResponse
        
        ''' <summary>
        ''' "RSP" and "ClientBankNo" keep their capitalisation in all three URIs. SOAP actions and
        ''' XML names are case sensitive, so writing "Rsp" or "ClientBankNO" compiles but no longer
        ''' reaches the server operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetRSPDataByClientBankNo", ReplyAction:="http://tempuri.org/ISDFCommonService/GetRSPDataByClientBankNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetRSPDataByClientBankNoServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRSPDataByClientBankNo(ByVal request As GetRSPDataByClientBankNoRequest) As GetRSPDataByClientBankNoResponse
        
        ''' <summary>
        ''' Values in the request wrapper are written as XML text. A string holding characters that
        ''' are not legal in XML can make XmlSerializer throw while the message is being written,
        ''' before anything reaches the server, so such a failure is not a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetLookUpDataDynamically", ReplyAction:="http://tempuri.org/ISDFCommonService/GetLookUpDataDynamicallyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetLookUpDataDynamicallyServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLookUpDataDynamically(ByVal request As GetLookUpDataDynamicallyRequest) As GetLookUpDataDynamicallyResponse
        
        ''' <summary>
        ''' ExecQuery follows the same pattern as every other operation here. The client contract
        ''' fixes only its three URIs, its ServiceFault detail and its XmlSerializer format. What it
        ''' does with the request is decided entirely on the server side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/ExecQuery", ReplyAction:="http://tempuri.org/ISDFCommonService/ExecQueryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/ExecQueryServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ExecQuery(ByVal request As ExecQueryRequest) As ExecQueryResponse
        
    End Interface
    
End Namespace
