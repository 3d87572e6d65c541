' Declares the client-side WCF contract through which the program calls a remote utility service.
' Each method is one synchronous request-reply operation. A channel or proxy built on this
' interface serializes the arguments into a SOAP message tagged with the operation's Action,
' blocks until a message tagged with its ReplyAction comes back, and deserializes that message
' into the return type. The server picks the operation by Action alone, so the order of methods
' here has no effect. Every operation declares the same ServiceFault fault, so a declared server
' error reaches the caller as FaultException(Of ServiceFault), and all operations except
' DownloadFile use XmlSerializer for bodies and faults.
Option Strict Off
Option Explicit On

Imports System
Imports System.Runtime.Serialization
Imports System.ServiceModel


Namespace RS_UtilityService
    
    ''' <summary>
    ''' ConfigurationName is the exact contract string that a client endpoint in configuration must
    ''' name. It leaves out the project root namespace that Visual Basic prepends to this type's
    ''' full name, so configuration has to use this string and not the full type name. No Namespace
    ''' is set on ServiceContract, so the default contract namespace begins every Action below: each
    ''' is that namespace, then IUtilityService, then the operation name. Changing the contract
    ''' namespace on one side only stops the server from dispatching any operation of this contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_UtilityService.IUtilityService")>  _
    Public Interface IUtilityService
        
        ''' <summary>
        ''' The server dispatches this call by its Action, and the client rejects a reply whose
        ''' action is not the ReplyAction, which is the same string with Response appended; both are
        ''' matched as exact, case-sensitive strings. The fault Action joins the operation name, the
        ''' fault Name and the word Fault, CurrencyRound plus ServiceFault plus Fault, which gives
        ''' the doubled ending. SupportFaults:=true makes XmlSerializer read the ServiceFault detail
        ''' too, so that type must be XmlSerializer-compatible.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/CurrencyRound", ReplyAction:="http://tempuri.org/IUtilityService/CurrencyRoundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/CurrencyRoundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CurrencyRound(ByVal request As PelnoVik.RS_UtilityService.CurrencyRoundRequest) As PelnoVik.RS_UtilityService.CurrencyRoundResponse
        
        ''' <summary>
        ''' All inputs travel in CustomRoundRequest and all outputs in CustomRoundResponse, so a new
        ''' input belongs in those types, matched on the server. Adding it as an extra parameter of
        ''' this method would change the message shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/CustomRound", ReplyAction:="http://tempuri.org/IUtilityService/CustomRoundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/CustomRoundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CustomRound(ByVal request As PelnoVik.RS_UtilityService.CustomRoundRequest) As PelnoVik.RS_UtilityService.CustomRoundResponse
        
        ''' <summary>
        ''' Unlike most operations here, this one takes bare arguments. Under XmlSerializer the
        ''' parameter names v_iCycle and v_iDateRange become the element names in the request body,
        ''' so renaming either on this side alone means the server no longer finds that value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetBoBizDate", ReplyAction:="http://tempuri.org/IUtilityService/GetBoBizDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetBoBizDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBoBizDate(ByVal v_iCycle As Integer, ByVal v_iDateRange As Integer) As Date
        
        ''' <summary>
        ''' Because this operation uses XmlSerializer, GetFundCurrencyRequest and
        ''' GetFundCurrencyResponse need a public parameterless constructor and public read-write
        ''' members for anything that must cross the wire; read-only properties are silently left
        ''' out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFundCurrency", ReplyAction:="http://tempuri.org/IUtilityService/GetFundCurrencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetFundCurrencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundCurrency(ByVal request As PelnoVik.RS_UtilityService.GetFundCurrencyRequest) As PelnoVik.RS_UtilityService.GetFundCurrencyResponse
        
        ''' <summary>
        ''' Only errors the server sends as ServiceFault arrive as FaultException(Of ServiceFault).
        ''' Other server errors come as a plain FaultException, and network or endpoint failures as
        ''' CommunicationException or TimeoutException, so a caller that catches only the typed
        ''' fault lets those through.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFundName", ReplyAction:="http://tempuri.org/IUtilityService/GetFundNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetFundNameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundName(ByVal request As PelnoVik.RS_UtilityService.GetFundNameRequest) As PelnoVik.RS_UtilityService.GetFundNameResponse
        
        ''' <summary>
        ''' The fault Name and Namespace together identify the detail element the server writes. If
        ''' either differs from what the server uses, the detail is not read as ServiceFault, even
        ''' when the fault action itself matches.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFundCode", ReplyAction:="http://tempuri.org/IUtilityService/GetFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundCode(ByVal request As PelnoVik.RS_UtilityService.GetFundCodeRequest) As PelnoVik.RS_UtilityService.GetFundCodeResponse
        
        ''' <summary>
        ''' Being a plain Function, the call holds the calling thread until the reply arrives or the
        ''' binding's send timeout runs out, which raises TimeoutException. On a UI thread the
        ''' window stops responding for that whole time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetRSPType", ReplyAction:="http://tempuri.org/IUtilityService/GetRSPTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetRSPTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRSPType(ByVal request As PelnoVik.RS_UtilityService.GetRSPTypeRequest) As PelnoVik.RS_UtilityService.GetRSPTypeResponse
        
        ''' <summary>
        ''' XmlSerializer ignores reply elements it does not recognise and leaves members with no
        ''' matching element at their defaults. If GetRSPUTFStockCodeResponse drifts from the
        ''' server's shape, the caller sees empty or zero values, not an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetRSPUTFStockCode", ReplyAction:="http://tempuri.org/IUtilityService/GetRSPUTFStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetRSPUTFStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRSPUTFStockCode(ByVal request As PelnoVik.RS_UtilityService.GetRSPUTFStockCodeRequest) As PelnoVik.RS_UtilityService.GetRSPUTFStockCodeResponse
        
        ''' <summary>
        ''' Separate from GetRSPType above, with its own Action and message types; the two are
        ''' routed independently, so a change to one contract does not carry over to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetTrnRSPType", ReplyAction:="http://tempuri.org/IUtilityService/GetTrnRSPTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetTrnRSPTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTrnRSPType(ByVal request As PelnoVik.RS_UtilityService.GetTrnRSPTypeRequest) As PelnoVik.RS_UtilityService.GetTrnRSPTypeResponse
        
        ''' <summary>
        ''' Pairs with GetRSPUTFStockCode in the same way that GetTrnRSPType pairs with GetRSPType.
        ''' Each has its own Action, so a call to one is never dispatched as the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetTrnRSPStockCode", ReplyAction:="http://tempuri.org/IUtilityService/GetTrnRSPStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetTrnRSPStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTrnRSPStockCode(ByVal request As PelnoVik.RS_UtilityService.GetTrnRSPStockCodeRequest) As PelnoVik.RS_UtilityService.GetTrnRSPStockCodeResponse
        
        ''' <summary>
        ''' A distinct operation from GetFundCurrency, with its own Action, request and response.
        ''' Nothing in this contract relates its answer to that operation's, so one must not be
        ''' treated as a fallback for the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetBaseFundCurrency", ReplyAction:="http://tempuri.org/IUtilityService/GetBaseFundCurrencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetBaseFundCurrencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBaseFundCurrency(ByVal request As PelnoVik.RS_UtilityService.GetBaseFundCurrencyRequest) As PelnoVik.RS_UtilityService.GetBaseFundCurrencyResponse
        
        ''' <summary>
        ''' If a call fails with a communication error, the channel it used is faulted and every
        ''' later call on it throws, so that channel must be aborted and a new one created. A
        ''' returned ServiceFault alone leaves the channel usable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetStockCurrency", ReplyAction:="http://tempuri.org/IUtilityService/GetStockCurrencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetStockCurrencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStockCurrency(ByVal request As PelnoVik.RS_UtilityService.GetStockCurrencyRequest) As PelnoVik.RS_UtilityService.GetStockCurrencyResponse
        
        ''' <summary>
        ''' Since every operation in this contract lists the same ServiceFault type, one catch for
        ''' FaultException(Of ServiceFault) around a group of calls handles the declared fault of
        ''' each of them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetStockName", ReplyAction:="http://tempuri.org/IUtilityService/GetStockNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetStockNameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStockName(ByVal request As PelnoVik.RS_UtilityService.GetStockNameRequest) As PelnoVik.RS_UtilityService.GetStockNameResponse
        
        ''' <summary>
        ''' Takes and returns a bare Date, sent as the element v_dtBizDate. XmlSerializer writes a
        ''' Local date with its UTC offset, a Utc date with Z and an Unspecified date with no zone.
        ''' The Kind of the value passed in can therefore shift the date that is read on the other
        ''' side when the two sides are in different zones.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetLstBizDateByDate", ReplyAction:="http://tempuri.org/IUtilityService/GetLstBizDateByDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetLstBizDateByDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLstBizDateByDate(ByVal v_dtBizDate As Date) As Date
        
        ''' <summary>
        ''' Its request and response types differ from those of the WithTrnCode operation below. A
        ''' caller moving between the two has to build that operation's own request type and cannot
        ''' reuse this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFendarenRunNo", ReplyAction:="http://tempuri.org/IUtilityService/GetFendarenRunNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetFendarenRunNoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFendarenRunNo(ByVal request As PelnoVik.RS_UtilityService.GetFendarenRunNoRequest) As PelnoVik.RS_UtilityService.GetFendarenRunNoResponse
        
        ''' <summary>
        ''' WCF needs a unique operation name within a contract, so a variant that takes different
        ''' inputs is declared as a separate method, as here. Overloading the method above instead
        ''' would need an explicit Name on OperationContract to keep the names distinct.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFendarenRunNoWithTrnCode", ReplyAction:="http://tempuri.org/IUtilityService/GetFendarenRunNoWithTrnCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetFendarenRunNoWithTrnCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFendarenRunNoWithTrnCode(ByVal request As PelnoVik.RS_UtilityService.GetFendarenRunNoWithTrnCodeRequest) As PelnoVik.RS_UtilityService.GetFendarenRunNoWithTrnCodeResponse
        
        ''' <summary>
        ''' The begin date and the day count travel as elements named v_dtBeginDate and v_iNoOfDay,
        ''' and a single Date comes back. The client contract puts no bound on the count, so
        ''' negative or very large values are sent as given.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetWeekDay", ReplyAction:="http://tempuri.org/IUtilityService/GetWeekDayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetWeekDayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetWeekDay(ByVal v_dtBeginDate As Date, ByVal v_iNoOfDay As Integer) As Date
        
        ''' <summary>
        ''' Unlike GetWeekDay above, this operation wraps its inputs and result in GetWorkDayRequest
        ''' and GetWorkDayResponse instead of taking bare arguments, so callers read the result from
        ''' a member of the response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetWorkDay", ReplyAction:="http://tempuri.org/IUtilityService/GetWorkDayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetWorkDayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetWorkDay(ByVal request As PelnoVik.RS_UtilityService.GetWorkDayRequest) As PelnoVik.RS_UtilityService.GetWorkDayResponse
        
        ''' <summary>
        ''' Its Action differs from GetWorkDay's only by the Cash suffix. The whole string is
        ''' matched, so that suffix alone decides which of the two operations runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetWorkDayCash", ReplyAction:="http://tempuri.org/IUtilityService/GetWorkDayCashResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetWorkDayCashServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetWorkDayCash(ByVal request As PelnoVik.RS_UtilityService.GetWorkDayCashRequest) As PelnoVik.RS_UtilityService.GetWorkDayCashResponse
        
        ''' <summary>
        ''' The reply is read into GetGlobalCurrencyResponse by element name. Renaming a member
        ''' there breaks the mapping unless an XmlElement attribute keeps the old element name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetGlobalCurrency", ReplyAction:="http://tempuri.org/IUtilityService/GetGlobalCurrencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetGlobalCurrencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGlobalCurrency(ByVal request As PelnoVik.RS_UtilityService.GetGlobalCurrencyRequest) As PelnoVik.RS_UtilityService.GetGlobalCurrencyResponse
        
        ''' <summary>
        ''' XmlSerializer parses numbers in the reply with invariant formatting, so the client
        ''' machine's regional decimal separator has no effect on the rate read from
        ''' GetExchangeRateResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetExchangeRate", ReplyAction:="http://tempuri.org/IUtilityService/GetExchangeRateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetExchangeRateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetExchangeRate(ByVal request As PelnoVik.RS_UtilityService.GetExchangeRateRequest) As PelnoVik.RS_UtilityService.GetExchangeRateResponse
        
        ''' <summary>
        ''' Operations are chosen by Action and not by their position in this interface, so methods
        ''' can be reordered or grouped here without any effect on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetDesc", ReplyAction:="http://tempuri.org/IUtilityService/GetDescResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetDescServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDesc(ByVal request As PelnoVik.RS_UtilityService.GetDescRequest) As PelnoVik.RS_UtilityService.GetDescResponse
        
        ''' <summary>
        ''' The contract offers no Begin/End or Task form of this or any other operation. A caller
        ''' that must stay responsive runs the call on a background task itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFinYearStart", ReplyAction:="http://tempuri.org/IUtilityService/GetFinYearStartResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetFinYearStartServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFinYearStart(ByVal request As PelnoVik.RS_UtilityService.GetFinYearStartRequest) As PelnoVik.RS_UtilityService.GetFinYearStartResponse
        
        ''' <summary>
        ''' This is a separate round trip from GetFinYearStart. The contract has no transaction flow
        ''' or batching, so a caller that needs both values makes two calls, and the two replies are
        ''' not tied to one point in time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFinYearEnd", ReplyAction:="http://tempuri.org/IUtilityService/GetFinYearEndResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetFinYearEndServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFinYearEnd(ByVal request As PelnoVik.RS_UtilityService.GetFinYearEndRequest) As PelnoVik.RS_UtilityService.GetFinYearEndResponse
        
        ''' <summary>
        ''' No operation here sets IsOneWay. Even calls whose result the caller ignores wait for a
        ''' reply, and a server error in them is still reported back as a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetCompanySetting", ReplyAction:="http://tempuri.org/IUtilityService/GetCompanySettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetCompanySettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCompanySetting(ByVal request As PelnoVik.RS_UtilityService.GetCompanySettingRequest) As PelnoVik.RS_UtilityService.GetCompanySettingResponse
        
        ''' <summary>
        ''' The answer comes back inside CheckRecExistResponse rather than as a bare Boolean, so
        ''' callers read it from a member of that object. A missing element there reads as that
        ''' member's default.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/CheckRecExist", ReplyAction:="http://tempuri.org/IUtilityService/CheckRecExistResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/CheckRecExistServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckRecExist(ByVal request As PelnoVik.RS_UtilityService.CheckRecExistRequest) As PelnoVik.RS_UtilityService.CheckRecExistResponse
        
        ''' <summary>
        ''' Follows the same fault action pattern as the others: GetCloseCycle followed by
        ''' ServiceFaultFault. Response is appended only to the ReplyAction, never to the fault
        ''' action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetCloseCycle", ReplyAction:="http://tempuri.org/IUtilityService/GetCloseCycleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetCloseCycleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCloseCycle(ByVal request As PelnoVik.RS_UtilityService.GetCloseCycleRequest) As PelnoVik.RS_UtilityService.GetCloseCycleResponse
        
        ''' <summary>
        ''' The binding's MaxReceivedMessageSize, 65536 bytes unless configured, caps any reply. A
        ''' larger lookup reply fails on the client with a communication error instead of returning
        ''' partial data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetLookUpData", ReplyAction:="http://tempuri.org/IUtilityService/GetLookUpDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetLookUpDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLookUpData(ByVal request As PelnoVik.RS_UtilityService.GetLookUpDataRequest) As PelnoVik.RS_UtilityService.GetLookUpDataResponse
        
        ''' <summary>
        ''' Shaped like a variable name but is a remote call with no inputs. Each use costs a full
        ''' round trip and may return a different Date, so reading it once into a local keeps one
        ''' stable value across a piece of work.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/g_dtSysNow", ReplyAction:="http://tempuri.org/IUtilityService/g_dtSysNowResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/g_dtSysNowServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function g_dtSysNow() As Date
        
        ''' <summary>
        ''' The column list comes back inside GetColListResponse. An array member whose element is
        ''' absent from the reply may read as Nothing rather than as an empty array, so callers
        ''' check for Nothing before looping.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetColList", ReplyAction:="http://tempuri.org/IUtilityService/GetColListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetColListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetColList(ByVal request As PelnoVik.RS_UtilityService.GetColListRequest) As PelnoVik.RS_UtilityService.GetColListResponse
        
        ''' <summary>
        ''' The result comes back inside GetNoOfSettleDaysResponse. An integer member that receives
        ''' text outside its range makes the whole reply fail to deserialize instead of being
        ''' truncated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetNoOfSettleDays", ReplyAction:="http://tempuri.org/IUtilityService/GetNoOfSettleDaysResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetNoOfSettleDaysServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetNoOfSettleDays(ByVal request As PelnoVik.RS_UtilityService.GetNoOfSettleDaysRequest) As PelnoVik.RS_UtilityService.GetNoOfSettleDaysResponse
        
        ''' <summary>
        ''' Besides the overall message size, the binding's reader quotas limit single strings to
        ''' 8192 characters and primitive arrays to 16384 items by default. A dynamic data reply
        ''' that exceeds them fails on the client even if its total size is allowed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetDynamicData", ReplyAction:="http://tempuri.org/IUtilityService/GetDynamicDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetDynamicDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDynamicData(ByVal request As PelnoVik.RS_UtilityService.GetDynamicDataRequest) As PelnoVik.RS_UtilityService.GetDynamicDataResponse
        
        ''' <summary>
        ''' Every parameter in this contract is ByVal, so the only outputs of this call are the
        ''' reply object and faults. Everything returned must be carried in
        ''' GetCounterPartyCodeResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetCounterPartyCode", ReplyAction:="http://tempuri.org/IUtilityService/GetCounterPartyCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetCounterPartyCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCounterPartyCode(ByVal request As PelnoVik.RS_UtilityService.GetCounterPartyCodeRequest) As PelnoVik.RS_UtilityService.GetCounterPartyCodeResponse
        
        ''' <summary>
        ''' The result comes back inside GetDBServerNameResponse, not as a bare String, so callers
        ''' read it from a member of that object and get the member's default if the element is
        ''' missing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetDBServerName", ReplyAction:="http://tempuri.org/IUtilityService/GetDBServerNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetDBServerNameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDBServerName(ByVal request As PelnoVik.RS_UtilityService.GetDBServerNameRequest) As PelnoVik.RS_UtilityService.GetDBServerNameResponse
        
        ''' <summary>
        ''' The lowercase g is part of the operation name in both Action strings. Matching is
        ''' case-sensitive, so capitalising it in these strings alone would leave the call
        ''' undispatched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/getRollCheckDate", ReplyAction:="http://tempuri.org/IUtilityService/getRollCheckDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/getRollCheckDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getRollCheckDate() As Date
        
        ''' <summary>
        ''' A report table can exceed the default 65536-byte MaxReceivedMessageSize. Large replies
        ''' need that limit raised on the client binding, and the reader quotas may need the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GettheTableForReport", ReplyAction:="http://tempuri.org/IUtilityService/GettheTableForReportResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GettheTableForReportServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GettheTableForReport(ByVal request As PelnoVik.RS_UtilityService.GettheTableForReportRequest) As PelnoVik.RS_UtilityService.GettheTableForReportResponse
        
        ''' <summary>
        ''' Both inputs and outputs are message objects here. GetBoBizDate instead passes a cycle
        ''' value as a bare Integer, so the two operations cannot be called the same way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetCycleDetails", ReplyAction:="http://tempuri.org/IUtilityService/GetCycleDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetCycleDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCycleDetails(ByVal request As PelnoVik.RS_UtilityService.GetCycleDetailsRequest) As PelnoVik.RS_UtilityService.GetCycleDetailsResponse
        
        ''' <summary>
        ''' The contract sets no SessionMode. Whether calls on one channel share a transport session
        ''' therefore depends only on the binding chosen in configuration, not on this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetUserSession", ReplyAction:="http://tempuri.org/IUtilityService/GetUserSessionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetUserSessionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUserSession(ByVal request As PelnoVik.RS_UtilityService.GetUserSessionRequest) As PelnoVik.RS_UtilityService.GetUserSessionResponse
        
        ''' <summary>
        ''' Returns a bare Boolean. False is an ordinary reply, while server errors arrive as
        ''' faults, so callers need both a check of the value and a fault handler.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFixProtocolConnect", ReplyAction:="http://tempuri.org/IUtilityService/GetFixProtocolConnectResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetFixProtocolConnectServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFixProtocolConnect() As Boolean
        
        ''' <summary>
        ''' A TimeoutException on the client does not show whether the server finished handling the
        ''' request. Calling this again after a timeout may therefore run it twice on the server
        ''' side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/AutoCreateSecurity", ReplyAction:="http://tempuri.org/IUtilityService/AutoCreateSecurityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/AutoCreateSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AutoCreateSecurity(ByVal request As PelnoVik.RS_UtilityService.AutoCreateSecurityRequest) As PelnoVik.RS_UtilityService.AutoCreateSecurityResponse
        
        ''' <summary>
        ''' Takes and returns message objects. The contract does not pass the rate calculated here
        ''' on to GetAmountByCcyPairExchg below; each is a separate round trip with its own inputs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/CalcCcyPairExchgRate", ReplyAction:="http://tempuri.org/IUtilityService/CalcCcyPairExchgRateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/CalcCcyPairExchgRateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CalcCcyPairExchgRate(ByVal request As PelnoVik.RS_UtilityService.CalcCcyPairExchgRateRequest) As PelnoVik.RS_UtilityService.CalcCcyPairExchgRateResponse
        
        ''' <summary>
        ''' Independent of CalcCcyPairExchgRate above. Whatever inputs the amount needs must be
        ''' placed in GetAmountByCcyPairExchgRequest, since this contract keeps no state from an
        ''' earlier call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetAmountByCcyPairExchg", ReplyAction:="http://tempuri.org/IUtilityService/GetAmountByCcyPairExchgResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetAmountByCcyPairExchgServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmountByCcyPairExchg(ByVal request As PelnoVik.RS_UtilityService.GetAmountByCcyPairExchgRequest) As PelnoVik.RS_UtilityService.GetAmountByCcyPairExchgResponse
        
        ''' <summary>
        ''' Sends one Integer as the element v_iEncryptDecrypt and gets a bare Boolean back. The
        ''' contract defines no enumeration for the argument, so the client accepts and sends any
        ''' Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/PerformEncryptionDecryption", ReplyAction:="http://tempuri.org/IUtilityService/PerformEncryptionDecryptionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/PerformEncryptionDecryptionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PerformEncryptionDecryption(ByVal v_iEncryptDecrypt As Integer) As Boolean
        
        ''' <summary>
        ''' If GetGSTRateByCountryNDateRequest carries its date as a Date member, the same Kind rule
        ''' applies as for bare Date parameters: Local, Utc and Unspecified values are written with
        ''' different zone markers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetGSTRateByCountryNDate", ReplyAction:="http://tempuri.org/IUtilityService/GetGSTRateByCountryNDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetGSTRateByCountryNDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGSTRateByCountryNDate(ByVal request As PelnoVik.RS_UtilityService.GetGSTRateByCountryNDateRequest) As PelnoVik.RS_UtilityService.GetGSTRateByCountryNDateResponse
        
        ''' <summary>
        ''' Takes no inputs and returns a bare Double. XmlSerializer writes and reads special values
        ''' as NaN, INF and -INF, so a non-finite value survives the round trip instead of failing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetBndYieldTolerance", ReplyAction:="http://tempuri.org/IUtilityService/GetBndYieldToleranceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetBndYieldToleranceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndYieldTolerance() As Double
        
        ''' <summary>
        ''' One of the cycle lookups, alongside GetStockCycle and GetCashCycle below. Each has its
        ''' own Action; for this one the fault action is GetFundCycle followed by ServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFundCycle", ReplyAction:="http://tempuri.org/IUtilityService/GetFundCycleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetFundCycleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundCycle(ByVal request As PelnoVik.RS_UtilityService.GetFundCycleRequest) As PelnoVik.RS_UtilityService.GetFundCycleResponse
        
        ''' <summary>
        ''' The reply action is formed as for every other operation, GetFundType with Response
        ''' appended. A reply under any other action makes the client throw a ProtocolException
        ''' instead of returning.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFundType", ReplyAction:="http://tempuri.org/IUtilityService/GetFundTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetFundTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundType(ByVal request As PelnoVik.RS_UtilityService.GetFundTypeRequest) As PelnoVik.RS_UtilityService.GetFundTypeResponse
        
        ''' <summary>
        ''' Mirrors GetFundCycle but with a different Action and different message types. Code that
        ''' handles both cannot share one request object, since each operation serializes only its
        ''' own request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetStockCycle", ReplyAction:="http://tempuri.org/IUtilityService/GetStockCycleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetStockCycleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStockCycle(ByVal request As PelnoVik.RS_UtilityService.GetStockCycleRequest) As PelnoVik.RS_UtilityService.GetStockCycleResponse
        
        ''' <summary>
        ''' A third, separate cycle operation. The caller chooses among the three by which method it
        ''' invokes, because the contract offers no single operation that takes the kind of cycle as
        ''' an argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetCashCycle", ReplyAction:="http://tempuri.org/IUtilityService/GetCashCycleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetCashCycleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashCycle(ByVal request As PelnoVik.RS_UtilityService.GetCashCycleRequest) As PelnoVik.RS_UtilityService.GetCashCycleResponse
        
        ''' <summary>
        ''' The result comes back inside CheckExtFundMngResponse. As with every XmlSerializer
        ''' operation here, a Boolean member the server does not send reads False, so False can mean
        ''' either an answer or a missing value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/CheckExtFundMng", ReplyAction:="http://tempuri.org/IUtilityService/CheckExtFundMngResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/CheckExtFundMngServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckExtFundMng(ByVal request As PelnoVik.RS_UtilityService.CheckExtFundMngRequest) As PelnoVik.RS_UtilityService.CheckExtFundMngResponse
        
        ''' <summary>
        ''' Numeric members of GetFundCshAccruedValuationResponse are parsed from their XML text. A
        ''' value beyond the range of the client-side member type makes the whole reply fail to
        ''' deserialize, and no partial result is returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFundCshAccruedValuation", ReplyAction:="http://tempuri.org/IUtilityService/GetFundCshAccruedValuationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetFundCshAccruedValuationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundCshAccruedValuation(ByVal request As PelnoVik.RS_UtilityService.GetFundCshAccruedValuationRequest) As PelnoVik.RS_UtilityService.GetFundCshAccruedValuationResponse
        
        ''' <summary>
        ''' The long operation name appears in the Action, the ReplyAction and the fault Action. A
        ''' rename must change all three together and match the server, or dispatch, reply matching
        ''' or typed faults stop working for this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetLorvoVexPositionMstHstByFundGrpDate", ReplyAction:="http://tempuri.org/IUtilityService/GetLorvoVexPositionMstHstByFundGrpDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetLorvoVexPositionMstHstByFundGrpDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexPositionMstHstByFundGrpDate(ByVal request As PelnoVik.RS_UtilityService.GetLorvoVexPositionMstHstByFundGrpDateRequest) As PelnoVik.RS_UtilityService.GetLorvoVexPositionMstHstByFundGrpDateResponse
        
        ''' <summary>
        ''' Unlike most operations here, its name has no Get prefix, and the Action uses it exactly
        ''' as written. The reply is read whole into StockViewDropdownListResponse, so a very long
        ''' list is subject to the message size limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/StockViewDropdownList", ReplyAction:="http://tempuri.org/IUtilityService/StockViewDropdownListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/StockViewDropdownListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function StockViewDropdownList(ByVal request As PelnoVik.RS_UtilityService.StockViewDropdownListRequest) As PelnoVik.RS_UtilityService.StockViewDropdownListResponse
        
        ''' <summary>
        ''' The fault Action is split across two lines with &amp; _ only for line length. The joined
        ''' value must read "GetLorvoVexNavTwrrHstProductMarketValueChartDataServiceFaultFault" with no
        ''' space or break at the join. WCF matches fault actions as whole, case-sensitive strings,
        ''' so a stray character makes this fault arrive as an untyped FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetLorvoVexNavTwrrHstProductMarketValueChartData", ReplyAction:="http://tempuri.org/IUtilityService/GetLorvoVexNavTwrrHstProductMarketValueChartDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetLorvoVexNavTwrrHstProductMarketValueChartDataServiceFaultFa"& _ 
                "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexNavTwrrHstProductMarketValueChartData(ByVal request As PelnoVik.RS_UtilityService.GetLorvoVexNavTwrrHstProductMarketValueChartDataRequest) As PelnoVik.RS_UtilityService.GetLorvoVexNavTwrrHstProductMarketValueChartDataResponse
        
        ''' <summary>
        ''' If the server adds a member to GetTranInvTypeResponse, nothing changes for this client,
        ''' because XmlSerializer skips unknown elements. If the server removes one, the client
        ''' member stays at its default.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetTranInvType", ReplyAction:="http://tempuri.org/IUtilityService/GetTranInvTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetTranInvTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTranInvType(ByVal request As PelnoVik.RS_UtilityService.GetTranInvTypeRequest) As PelnoVik.RS_UtilityService.GetTranInvTypeResponse
        
        ''' <summary>
        ''' A distinct operation from GetGSTExpFlagByFund below, with its own Action. The two share
        ''' only the fault type and the message pattern, so neither can be answered in place of the
        ''' other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetExpFlagByFund", ReplyAction:="http://tempuri.org/IUtilityService/GetExpFlagByFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetExpFlagByFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetExpFlagByFund(ByVal request As PelnoVik.RS_UtilityService.GetExpFlagByFundRequest) As PelnoVik.RS_UtilityService.GetExpFlagByFundResponse
        
        ''' <summary>
        ''' Its fault Action is the operation name followed by ServiceFaultFault, as for the other
        ''' operations. It fits on one line, so no string concatenation is involved.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetGSTExpFlagByFund", ReplyAction:="http://tempuri.org/IUtilityService/GetGSTExpFlagByFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetGSTExpFlagByFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGSTExpFlagByFund(ByVal request As PelnoVik.RS_UtilityService.GetGSTExpFlagByFundRequest) As PelnoVik.RS_UtilityService.GetGSTExpFlagByFundResponse
        
        ''' <summary>
        ''' The request type is RemoteFileInfo rather than a type named after the operation, so
        ''' changes to what is uploaded go there. XmlSerializerFormat still applies here, unlike
        ''' DownloadFile below, so every member of RemoteFileInfo sent with the upload must be
        ''' something XmlSerializer can write.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/UploadFile", ReplyAction:="http://tempuri.org/IUtilityService/UploadFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/UploadFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadFile(ByVal request As PelnoVik.RS_UtilityService.RemoteFileInfo) As PelnoVik.RS_UtilityService.UploadFileResponse
        
        ''' <summary>
        ''' The download is synchronous too, so the calling thread waits until the whole reply has
        ''' been received or a fault is raised.
        ''' </summary>
        ' No XmlSerializerFormat here: Mono's XmlSerializer can neither write nor read the reply's Stream
        ' member, which the default formatter carries.
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/DownloadFile", ReplyAction:="http://tempuri.org/IUtilityService/DownloadFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/DownloadFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function DownloadFile(ByVal request As PelnoVik.RS_UtilityService.DownloadFileRequest) As PelnoVik.RS_UtilityService.DownloadFileResponse
        
        ''' <summary>
        ''' Returns inside GetFundFXSourceResponse as one blocking round trip per call. The contract
        ''' offers no batch form, so resolving many funds means one call each.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFundFXSource", ReplyAction:="http://tempuri.org/IUtilityService/GetFundFXSourceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetFundFXSourceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundFXSource(ByVal request As PelnoVik.RS_UtilityService.GetFundFXSourceRequest) As PelnoVik.RS_UtilityService.GetFundFXSourceResponse
        
        ''' <summary>
        ''' Despite the download in its name, this operation goes through XmlSerializer and a typed
        ''' response object, not a stream as DownloadFile does. Any report content carried in the
        ''' response is read into memory whole and counts against the message size limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GenerateAndDownloadISSHoldingReport", ReplyAction:="http://tempuri.org/IUtilityService/GenerateAndDownloadISSHoldingReportResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GenerateAndDownloadISSHoldingReportServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateAndDownloadISSHoldingReport(ByVal request As PelnoVik.RS_UtilityService.GenerateAndDownloadISSHoldingReportRequest) As PelnoVik.RS_UtilityService.GenerateAndDownloadISSHoldingReportResponse
        
        ''' <summary>
        ''' The mixed-case CLose is part of the operation name in all three Action strings and must
        ''' stay as written, because matching is case-sensitive. The bare Date argument travels as
        ''' the element v_dtValueDate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetAgencyLstCLoseDate", ReplyAction:="http://tempuri.org/IUtilityService/GetAgencyLstCLoseDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetAgencyLstCLoseDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgencyLstCLoseDate(ByVal v_dtValueDate As Date) As Date
        
        ''' <summary>
        ''' Takes no arguments, so the request body carries only the operation itself. The Date
        ''' comes back bare, and its Kind after deserialization depends on the zone marker in the
        ''' reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetAgencyCurrCloseDate", ReplyAction:="http://tempuri.org/IUtilityService/GetAgencyCurrCloseDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetAgencyCurrCloseDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAgencyCurrCloseDate() As Date
        
        ''' <summary>
        ''' Attribute arguments must be constant expressions, so the two literals joined by &amp;
        ''' form one Action at compile time, equal to the operation name followed by
        ''' ServiceFaultFault. startDate and endDate travel as elements under those names, and the
        ''' client contract does not check that the start comes before the end.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GenerateValnenixCustodyClientOnBoardingFile", ReplyAction:="http://tempuri.org/IUtilityService/GenerateValnenixCustodyClientOnBoardingFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GenerateValnenixCustodyClientOnBoardingFileServiceFaultFa"& _ 
                "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateValnenixCustodyClientOnBoardingFile(ByVal startDate As Date, ByVal endDate As Date) As Boolean
        
        ''' <summary>
        ''' Pairs with GetTaxFixAmtByTaxCodeNDate below as a separate operation with its own message
        ''' types. A caller that needs both results makes two round trips.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetTaxRateByTaxCodeNDate", ReplyAction:="http://tempuri.org/IUtilityService/GetTaxRateByTaxCodeNDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetTaxRateByTaxCodeNDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTaxRateByTaxCodeNDate(ByVal request As PelnoVik.RS_UtilityService.GetTaxRateByTaxCodeNDateRequest) As PelnoVik.RS_UtilityService.GetTaxRateByTaxCodeNDateResponse
        
        ''' <summary>
        ''' Its Action, ReplyAction and fault Action differ from the rate operation above only in
        ''' the operation name. Copying an attribute block between the two without changing all
        ''' three names sends the call to the wrong operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetTaxFixAmtByTaxCodeNDate", ReplyAction:="http://tempuri.org/IUtilityService/GetTaxFixAmtByTaxCodeNDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetTaxFixAmtByTaxCodeNDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTaxFixAmtByTaxCodeNDate(ByVal request As PelnoVik.RS_UtilityService.GetTaxFixAmtByTaxCodeNDateRequest) As PelnoVik.RS_UtilityService.GetTaxFixAmtByTaxCodeNDateResponse
        
        ''' <summary>
        ''' A new operation added to this interface also needs a matching operation on the server.
        ''' Calling it against a server that lacks that Action fails with an
        ''' ActionNotSupportedException, not a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetUpfrontFeeNTax", ReplyAction:="http://tempuri.org/IUtilityService/GetUpfrontFeeNTaxResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_UtilityService.ServiceFault), Action:="http://tempuri.org/IUtilityService/GetUpfrontFeeNTaxServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUpfrontFeeNTax(ByVal request As PelnoVik.RS_UtilityService.GetUpfrontFeeNTaxRequest) As PelnoVik.RS_UtilityService.GetUpfrontFeeNTaxResponse
        
    End Interface
    
End Namespace
