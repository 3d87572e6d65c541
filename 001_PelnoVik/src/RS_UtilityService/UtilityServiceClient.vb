Imports System.IO
Imports System.ServiceModel
Imports System.ComponentModel

Namespace RS_UtilityService
    
    ''' <summary>
    ''' Every public member makes one request to the utility service over the channel that
    ''' ClientBase opens on first use. Nothing is cached, so a lookup called inside a loop costs one
    ''' round trip per pass. A failed call reaches the caller as a CommunicationException,
    ''' FaultException or TimeoutException thrown from the call itself. Once the channel has faulted
    ''' this instance cannot carry further calls: call Abort and build a new client rather than
    ''' retrying on the same object. DebuggerStepThrough makes the debugger step over these members
    ''' instead of into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class UtilityServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_UtilityService.IUtilityService)
        Implements PelnoVik.RS_UtilityService.IUtilityService
        
        ''' <summary>
        ''' Endpoint, binding and address all come from the client section of the application
        ''' configuration. If that section has no endpoint for IUtilityService, or has more than
        ''' one, construction throws. When several are listed, use an overload that names one.
        ''' </summary>
        Public Sub New()
            ' Construction only reads the configuration and sets up ClientBase. No message is sent
            ' here, so an unreachable or wrong address first shows up on the first operation call,
            ' not at this line.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName must match the name of a client endpoint in the configuration.
        ''' A name that is not found throws at construction, before any call is made.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Binding, address and behaviours are all taken from the one named client entry.
            ' Nothing in it is overridden, so two clients built with the same name talk to the
            ' same endpoint.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The address string replaces the one in the named configuration endpoint, while the
        ''' binding and behaviours still come from the configuration. The string must parse as a
        ''' URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' ClientBase turns the string into an EndpointAddress during construction. A string
            ' that is not a valid URI therefore fails here, before any operation is attempted.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but an EndpointAddress can carry endpoint identity and
        ''' address headers as well as the URI. Binding and behaviours still come from the named
        ''' configuration entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' The address object is handed to ClientBase as it is, and no copy is made here.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This overload needs no configuration file. Binding and address are supplied in code, so
        ''' settings such as timeouts and message size limits come only from the binding passed in.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Both objects go straight to ClientBase. The address's URI scheme has to suit the
            ' binding's transport, for example an http address with an HTTP binding. A mismatch is
            ' reported by ClientBase, not by this class.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Request-message form of CurrencyRound. EditorBrowsable Advanced lets editors hide it
        ''' from completion lists, so the two-argument overload below is offered first. It passes
        ''' the whole CurrencyRoundRequest to the channel and returns the response object untouched.
        ''' The overload's cast to IUtilityService reaches this method through its Implements
        ''' clause.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CurrencyRound(ByVal request As PelnoVik.RS_UtilityService.CurrencyRoundRequest) As PelnoVik.RS_UtilityService.CurrencyRoundResponse Implements PelnoVik.RS_UtilityService.IUtilityService.CurrencyRound
            ' MyBase.Channel is the IUtilityService proxy held by ClientBase. The call blocks the
            ' calling thread until the reply arrives or the binding's send timeout runs out.
            Return MyBase.Channel.CurrencyRound(request)
        End Function
        
        ''' <summary>
        ''' The rounding is done by the service according to its rule for v_sCurrency; nothing is
        ''' rounded locally. A Double cannot hold most decimal fractions exactly, for example 0.1 is
        ''' stored as a binary approximation. Compare results with a tolerance rather than for exact
        ''' equality.
        ''' </summary>
        Public Function CurrencyRound(ByVal v_dAmount As Double, ByVal v_sCurrency As String) As Double
            ' Only the amount and the currency code are set on the request. Neither is checked
            ' here, so a negative amount, zero or an empty currency string goes to the service
            ' unchanged.
            Dim inValue As PelnoVik.RS_UtilityService.CurrencyRoundRequest = New PelnoVik.RS_UtilityService.CurrencyRoundRequest()
            inValue.v_dAmount = v_dAmount
            inValue.v_sCurrency = v_sCurrency
            ' The cast to IUtilityService sends the call to the request-form implementation above,
            ' not back into this overload. The same pattern is used by every wrapper below. The
            ' request object is built fresh for each call, so no field from an earlier call can
            ' leak into this one.
            Dim retVal As PelnoVik.RS_UtilityService.CurrencyRoundResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).CurrencyRound(inValue)
            ' The Double is returned exactly as the service produced it. No further rounding,
            ' clamping or currency check is applied on this side.
            Return retVal.CurrencyRoundResult
        End Function
        
        ''' <summary>
        ''' Request form of CustomRound. Its response carries two outputs, the String result and an
        ''' updated v_dUFV. A caller using this form has to read v_dUFV from the response itself,
        ''' because only the overload below copies it back.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CustomRound(ByVal request As PelnoVik.RS_UtilityService.CustomRoundRequest) As PelnoVik.RS_UtilityService.CustomRoundResponse Implements PelnoVik.RS_UtilityService.IUtilityService.CustomRound
            Return MyBase.Channel.CustomRound(request)
        End Function
        
        ''' <summary>
        ''' This call has two outputs: the String it returns and v_dUFV, which is sent to the
        ''' service and then replaced by the value in the response.
        ''' </summary>
        Public Function CustomRound(ByRef v_dUFV As Double, ByVal v_iRoundDecPoint As Integer, ByVal v_iRoundOpt As Integer) As String
            ' The caller's current v_dUFV is packed together with the decimal-place count and the
            ' option value. For example, a variable holding 12.3456 passed with 2 sends 12.3456
            ' and 2. After the reply, that variable holds the response's v_dUFV, whatever the
            ' service put there.
            Dim inValue As PelnoVik.RS_UtilityService.CustomRoundRequest = New PelnoVik.RS_UtilityService.CustomRoundRequest()
            inValue.v_dUFV = v_dUFV
            inValue.v_iRoundDecPoint = v_iRoundDecPoint
            inValue.v_iRoundOpt = v_iRoundOpt
            Dim retVal As PelnoVik.RS_UtilityService.CustomRoundResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).CustomRound(inValue)
            ' The service cannot write to the caller's variable, so a ByRef argument only works if
            ' its value is copied back from the response. This assignment runs only after a
            ' response has arrived. If the call throws, v_dUFV keeps the value the caller passed
            ' in.
            v_dUFV = retVal.v_dUFV
            ' The String is returned only after the copy-back above, so the caller's variable is
            ' already updated when this value arrives. The two outputs are separate fields and are
            ' not compared here.
            Return retVal.CustomRoundResult
        End Function
        
        ''' <summary>
        ''' This operation takes plain arguments on its contract, so there is no request object to
        ''' build. The arguments go straight to the channel. The same holds for every member that
        ''' calls MyBase.Channel with ordinary parameters.
        ''' </summary>
        Public Function GetBoBizDate(ByVal v_iCycle As Integer, ByVal v_iDateRange As Integer) As Date Implements PelnoVik.RS_UtilityService.IUtilityService.GetBoBizDate
            ' Neither Integer is range-checked. Zero, a negative or any other value reaches the
            ' service as the caller gives it, and the Date reply is returned unchanged.
            Return MyBase.Channel.GetBoBizDate(v_iCycle, v_iDateRange)
        End Function
        
        ''' <summary>
        ''' Request form for GetFundCurrency, under a longer name. A call to GetFundCurrency by name
        ''' on this class therefore resolves only to the String overload. The Implements clause
        ''' still binds this method to IUtilityService.GetFundCurrency, which is how the overload's
        ''' interface cast lands here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilityService_IUtilityService_GetFundCurrency(ByVal request As PelnoVik.RS_UtilityService.GetFundCurrencyRequest) As PelnoVik.RS_UtilityService.GetFundCurrencyResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetFundCurrency
            Return MyBase.Channel.GetFundCurrency(request)
        End Function
        
        ''' <summary>
        ''' Takes one fund code and returns the String in GetFundCurrencyResult. v_sFundCode is not
        ''' trimmed, upper-cased or checked for emptiness before it is sent.
        ''' </summary>
        Public Function GetFundCurrency(ByVal v_sFundCode As String) As String
            Dim inValue As PelnoVik.RS_UtilityService.GetFundCurrencyRequest = New PelnoVik.RS_UtilityService.GetFundCurrencyRequest()
            inValue.v_sFundCode = v_sFundCode
            ' The call goes through IUtilityService so that it lands on the renamed implementation
            ' above.
            Dim retVal As PelnoVik.RS_UtilityService.GetFundCurrencyResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetFundCurrency(inValue)
            Return retVal.GetFundCurrencyResult
        End Function
        
        ''' <summary>
        ''' Longer-named request form for GetFundName. It follows the same arrangement as
        ''' GetFundCurrency: the short name belongs only to the String overload, and the interface
        ''' cast reaches this method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilityService_IUtilityService_GetFundName(ByVal request As PelnoVik.RS_UtilityService.GetFundNameRequest) As PelnoVik.RS_UtilityService.GetFundNameResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetFundName
            Return MyBase.Channel.GetFundName(request)
        End Function
        
        ''' <summary>
        ''' One fund code in, one String out, one round trip. The reply's GetFundNameResult is
        ''' returned without change.
        ''' </summary>
        Public Function GetFundName(ByVal v_sFundCode As String) As String
            Dim inValue As PelnoVik.RS_UtilityService.GetFundNameRequest = New PelnoVik.RS_UtilityService.GetFundNameRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_UtilityService.GetFundNameResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetFundName(inValue)
            Return retVal.GetFundNameResult
        End Function
        
        ''' <summary>
        ''' Longer-named request form for GetFundCode, bound to IUtilityService.GetFundCode by its
        ''' Implements clause.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilityService_IUtilityService_GetFundCode(ByVal request As PelnoVik.RS_UtilityService.GetFundCodeRequest) As PelnoVik.RS_UtilityService.GetFundCodeResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetFundCode
            Return MyBase.Channel.GetFundCode(request)
        End Function
        
        ''' <summary>
        ''' This looks up by fund name, the reverse direction of GetFundName.
        ''' </summary>
        Public Function GetFundCode(ByVal v_sFundName As String) As String
            ' v_sFundName is sent exactly as typed. Any matching rules, such as case or
            ' surrounding spaces, are applied only by the service, never here.
            Dim inValue As PelnoVik.RS_UtilityService.GetFundCodeRequest = New PelnoVik.RS_UtilityService.GetFundCodeRequest()
            inValue.v_sFundName = v_sFundName
            Dim retVal As PelnoVik.RS_UtilityService.GetFundCodeResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetFundCode(inValue)
            Return retVal.GetFundCodeResult
        End Function
        
        ''' <summary>
        ''' Request form of GetRSPType. Unlike the longer-named pairs, it shares its short name with
        ''' the two-String overload, and the compiler tells the two apart by their parameter lists.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRSPType(ByVal request As PelnoVik.RS_UtilityService.GetRSPTypeRequest) As PelnoVik.RS_UtilityService.GetRSPTypeResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetRSPType
            Return MyBase.Channel.GetRSPType(request)
        End Function
        
        ''' <summary>
        ''' This call and GetRSPUTFStockCode are keyed by fund code plus payment reference number.
        ''' </summary>
        Public Function GetRSPType(ByVal v_sFundCode As String, ByVal v_sPayRefNo As String) As String
            ' Fund code and payment reference are both Strings placed side by side. Swapping them
            ' at the call site still compiles and sends each value to the other field.
            Dim inValue As PelnoVik.RS_UtilityService.GetRSPTypeRequest = New PelnoVik.RS_UtilityService.GetRSPTypeRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPayRefNo = v_sPayRefNo
            Dim retVal As PelnoVik.RS_UtilityService.GetRSPTypeResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetRSPType(inValue)
            Return retVal.GetRSPTypeResult
        End Function
        
        ''' <summary>
        ''' Request form of GetRSPUTFStockCode. It returns the response object so that a caller can
        ''' read GetRSPUTFStockCodeResult directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRSPUTFStockCode(ByVal request As PelnoVik.RS_UtilityService.GetRSPUTFStockCodeRequest) As PelnoVik.RS_UtilityService.GetRSPUTFStockCodeResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetRSPUTFStockCode
            Return MyBase.Channel.GetRSPUTFStockCode(request)
        End Function
        
        ''' <summary>
        ''' Same two keys as GetRSPType but a different operation. Calling both for one fund and
        ''' payment reference therefore costs two round trips.
        ''' </summary>
        Public Function GetRSPUTFStockCode(ByVal v_sFundCode As String, ByVal v_sPayRefNo As String) As String
            Dim inValue As PelnoVik.RS_UtilityService.GetRSPUTFStockCodeRequest = New PelnoVik.RS_UtilityService.GetRSPUTFStockCodeRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPayRefNo = v_sPayRefNo
            Dim retVal As PelnoVik.RS_UtilityService.GetRSPUTFStockCodeResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetRSPUTFStockCode(inValue)
            Return retVal.GetRSPUTFStockCodeResult
        End Function
        
        ''' <summary>
        ''' Request form of GetTrnRSPType, sharing its name with the two-String overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTrnRSPType(ByVal request As PelnoVik.RS_UtilityService.GetTrnRSPTypeRequest) As PelnoVik.RS_UtilityService.GetTrnRSPTypeResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetTrnRSPType
            Return MyBase.Channel.GetTrnRSPType(request)
        End Function
        
        ''' <summary>
        ''' This call and GetTrnRSPStockCode are keyed by client code and client bank number instead
        ''' of fund code.
        ''' </summary>
        Public Function GetTrnRSPType(ByVal v_sClientCode As String, ByVal v_sClientBankNo As String) As String
            ' Client code and client bank number are adjacent Strings. As with GetRSPType,
            ' swapping them at the call site is not caught by the compiler.
            Dim inValue As PelnoVik.RS_UtilityService.GetTrnRSPTypeRequest = New PelnoVik.RS_UtilityService.GetTrnRSPTypeRequest()
            inValue.v_sClientCode = v_sClientCode
            inValue.v_sClientBankNo = v_sClientBankNo
            Dim retVal As PelnoVik.RS_UtilityService.GetTrnRSPTypeResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetTrnRSPType(inValue)
            Return retVal.GetTrnRSPTypeResult
        End Function
        
        ''' <summary>
        ''' Request form of GetTrnRSPStockCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTrnRSPStockCode(ByVal request As PelnoVik.RS_UtilityService.GetTrnRSPStockCodeRequest) As PelnoVik.RS_UtilityService.GetTrnRSPStockCodeResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetTrnRSPStockCode
            Return MyBase.Channel.GetTrnRSPStockCode(request)
        End Function
        
        ''' <summary>
        ''' Mirror of GetTrnRSPType with the same two keys, answered by a separate operation. The
        ''' String result is returned unchanged.
        ''' </summary>
        Public Function GetTrnRSPStockCode(ByVal v_sClientCode As String, ByVal v_sClientBankNo As String) As String
            Dim inValue As PelnoVik.RS_UtilityService.GetTrnRSPStockCodeRequest = New PelnoVik.RS_UtilityService.GetTrnRSPStockCodeRequest()
            inValue.v_sClientCode = v_sClientCode
            inValue.v_sClientBankNo = v_sClientBankNo
            Dim retVal As PelnoVik.RS_UtilityService.GetTrnRSPStockCodeResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetTrnRSPStockCode(inValue)
            Return retVal.GetTrnRSPStockCodeResult
        End Function
        
        ''' <summary>
        ''' Longer-named request form for GetBaseFundCurrency.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilityService_IUtilityService_GetBaseFundCurrency(ByVal request As PelnoVik.RS_UtilityService.GetBaseFundCurrencyRequest) As PelnoVik.RS_UtilityService.GetBaseFundCurrencyResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetBaseFundCurrency
            Return MyBase.Channel.GetBaseFundCurrency(request)
        End Function
        
        ''' <summary>
        ''' Keyed by fund code like GetFundCurrency, but sent to the separate GetBaseFundCurrency
        ''' operation. This client never compares the two results.
        ''' </summary>
        Public Function GetBaseFundCurrency(ByVal v_sFundCode As String) As String
            Dim inValue As PelnoVik.RS_UtilityService.GetBaseFundCurrencyRequest = New PelnoVik.RS_UtilityService.GetBaseFundCurrencyRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_UtilityService.GetBaseFundCurrencyResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetBaseFundCurrency(inValue)
            Return retVal.GetBaseFundCurrencyResult
        End Function
        
        ''' <summary>
        ''' Longer-named request form for GetStockCurrency.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilityService_IUtilityService_GetStockCurrency(ByVal request As PelnoVik.RS_UtilityService.GetStockCurrencyRequest) As PelnoVik.RS_UtilityService.GetStockCurrencyResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetStockCurrency
            Return MyBase.Channel.GetStockCurrency(request)
        End Function
        
        ''' <summary>
        ''' Looks up by stock code rather than fund code. The String in GetStockCurrencyResult is
        ''' returned as is.
        ''' </summary>
        Public Function GetStockCurrency(ByVal v_sStockCode As String) As String
            Dim inValue As PelnoVik.RS_UtilityService.GetStockCurrencyRequest = New PelnoVik.RS_UtilityService.GetStockCurrencyRequest()
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_UtilityService.GetStockCurrencyResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetStockCurrency(inValue)
            Return retVal.GetStockCurrencyResult
        End Function
        
        ''' <summary>
        ''' Longer-named request form for GetStockName.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilityService_IUtilityService_GetStockName(ByVal request As PelnoVik.RS_UtilityService.GetStockNameRequest) As PelnoVik.RS_UtilityService.GetStockNameResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetStockName
            Return MyBase.Channel.GetStockName(request)
        End Function
        
        ''' <summary>
        ''' Stock-code counterpart of GetFundName: one String in, one String out.
        ''' </summary>
        Public Function GetStockName(ByVal v_sStockCode As String) As String
            Dim inValue As PelnoVik.RS_UtilityService.GetStockNameRequest = New PelnoVik.RS_UtilityService.GetStockNameRequest()
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_UtilityService.GetStockNameResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetStockName(inValue)
            Return retVal.GetStockNameResult
        End Function
        
        ''' <summary>
        ''' Direct operation with no message wrapper. The Date goes to the channel as a plain
        ''' argument, and the Date reply is returned unchanged. Its Kind, and so whether a time-zone
        ''' offset is sent, is whatever the caller's value carries.
        ''' </summary>
        Public Function GetLstBizDateByDate(ByVal v_dtBizDate As Date) As Date Implements PelnoVik.RS_UtilityService.IUtilityService.GetLstBizDateByDate
            Return MyBase.Channel.GetLstBizDateByDate(v_dtBizDate)
        End Function
        
        ''' <summary>
        ''' Longer-named request form for GetFendarenRunNo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilityService_IUtilityService_GetFendarenRunNo(ByVal request As PelnoVik.RS_UtilityService.GetFendarenRunNoRequest) As PelnoVik.RS_UtilityService.GetFendarenRunNoResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetFendarenRunNo
            Return MyBase.Channel.GetFendarenRunNo(request)
        End Function
        
        ''' <summary>
        ''' Each call asks the service again, and nothing here keeps an earlier result. If the same
        ''' number is needed twice, hold on to the returned value.
        ''' </summary>
        Public Function GetFendarenRunNo(ByVal v_ModeCode As String) As String
            ' v_ModeCode is the only input and is sent unchecked. The String reply is returned
            ' without parsing, so any numeric handling is left to the caller.
            Dim inValue As PelnoVik.RS_UtilityService.GetFendarenRunNoRequest = New PelnoVik.RS_UtilityService.GetFendarenRunNoRequest()
            inValue.v_ModeCode = v_ModeCode
            Dim retVal As PelnoVik.RS_UtilityService.GetFendarenRunNoResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetFendarenRunNo(inValue)
            Return retVal.GetFendarenRunNoResult
        End Function
        
        ''' <summary>
        ''' Request form of GetFendarenRunNoWithTrnCode, sharing its short name with the overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFendarenRunNoWithTrnCode(ByVal request As PelnoVik.RS_UtilityService.GetFendarenRunNoWithTrnCodeRequest) As PelnoVik.RS_UtilityService.GetFendarenRunNoWithTrnCodeResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetFendarenRunNoWithTrnCode
            Return MyBase.Channel.GetFendarenRunNoWithTrnCode(request)
        End Function
        
        ''' <summary>
        ''' Sends v_ModeCode together with v_sTrnCode in one request to its own operation, and
        ''' returns the String result.
        ''' </summary>
        Public Function GetFendarenRunNoWithTrnCode(ByVal v_ModeCode As String, ByVal v_sTrnCode As String) As String
            Dim inValue As PelnoVik.RS_UtilityService.GetFendarenRunNoWithTrnCodeRequest = New PelnoVik.RS_UtilityService.GetFendarenRunNoWithTrnCodeRequest()
            inValue.v_ModeCode = v_ModeCode
            inValue.v_sTrnCode = v_sTrnCode
            Dim retVal As PelnoVik.RS_UtilityService.GetFendarenRunNoWithTrnCodeResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetFendarenRunNoWithTrnCode(inValue)
            Return retVal.GetFendarenRunNoWithTrnCodeResult
        End Function
        
        ''' <summary>
        ''' This call has no holiday-country argument, unlike GetWorkDay and GetWorkDayCash.
        ''' </summary>
        Public Function GetWeekDay(ByVal v_dtBeginDate As Date, ByVal v_iNoOfDay As Integer) As Date Implements PelnoVik.RS_UtilityService.IUtilityService.GetWeekDay
            ' v_iNoOfDay is passed through as any Integer, including zero or a negative. How the
            ' day count is applied to v_dtBeginDate is decided by the service, not here.
            Return MyBase.Channel.GetWeekDay(v_dtBeginDate, v_iNoOfDay)
        End Function
        
        ''' <summary>
        ''' Request form of GetWorkDay, whose request fields have no v_ prefix.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetWorkDay(ByVal request As PelnoVik.RS_UtilityService.GetWorkDayRequest) As PelnoVik.RS_UtilityService.GetWorkDayResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetWorkDay
            Return MyBase.Channel.GetWorkDay(request)
        End Function
        
        ''' <summary>
        ''' Unlike the rest of the class, these parameters have no v_ prefix; the request fields use
        ''' the same names. Date arguments travel as DateTime values. A date built from a year,
        ''' month and day has Kind Unspecified and is sent without a time-zone offset. DateTime.Now
        ''' is Local and carries the client's offset.
        ''' </summary>
        Public Function GetWorkDay(ByVal dtBeginDate As Date, ByVal iNoOfDay As Integer, ByVal sHolidayCountry As String) As Date
            ' Three values go into the request and one Date comes back. For example, a begin date,
            ' 3 and a country string are sent as exactly those values. The Date returned is
            ' GetWorkDayResult, and no local calendar logic touches it.
            Dim inValue As PelnoVik.RS_UtilityService.GetWorkDayRequest = New PelnoVik.RS_UtilityService.GetWorkDayRequest()
            inValue.dtBeginDate = dtBeginDate
            inValue.iNoOfDay = iNoOfDay
            inValue.sHolidayCountry = sHolidayCountry
            Dim retVal As PelnoVik.RS_UtilityService.GetWorkDayResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetWorkDay(inValue)
            Return retVal.GetWorkDayResult
        End Function
        
        ''' <summary>
        ''' Request form of GetWorkDayCash.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetWorkDayCash(ByVal request As PelnoVik.RS_UtilityService.GetWorkDayCashRequest) As PelnoVik.RS_UtilityService.GetWorkDayCashResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetWorkDayCash
            Return MyBase.Channel.GetWorkDayCash(request)
        End Function
        
        ''' <summary>
        ''' This call takes a stock code where GetWorkDay takes a holiday country.
        ''' </summary>
        Public Function GetWorkDayCash(ByVal dtBeginDate As Date, ByVal iNoOfDay As Integer, ByVal v_sStockCode As String) As Date
            ' dtBeginDate and iNoOfDay have no v_ prefix while v_sStockCode has one. Each matches
            ' the name of the request field it is copied into.
            Dim inValue As PelnoVik.RS_UtilityService.GetWorkDayCashRequest = New PelnoVik.RS_UtilityService.GetWorkDayCashRequest()
            inValue.dtBeginDate = dtBeginDate
            inValue.iNoOfDay = iNoOfDay
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_UtilityService.GetWorkDayCashResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetWorkDayCash(inValue)
            Return retVal.GetWorkDayCashResult
        End Function
        
        ''' <summary>
        ''' Request form of GetGlobalCurrency. It takes the empty request object that the overload
        ''' below builds.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGlobalCurrency(ByVal request As PelnoVik.RS_UtilityService.GetGlobalCurrencyRequest) As PelnoVik.RS_UtilityService.GetGlobalCurrencyResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetGlobalCurrency
            Return MyBase.Channel.GetGlobalCurrency(request)
        End Function
        
        ''' <summary>
        ''' The request message has no fields. It is still built and sent because the operation's
        ''' contract takes a message object.
        ''' </summary>
        Public Function GetGlobalCurrency() As String
            ' No input varies between calls, yet each call still makes its own round trip.
            Dim inValue As PelnoVik.RS_UtilityService.GetGlobalCurrencyRequest = New PelnoVik.RS_UtilityService.GetGlobalCurrencyRequest()
            Dim retVal As PelnoVik.RS_UtilityService.GetGlobalCurrencyResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetGlobalCurrency(inValue)
            Return retVal.GetGlobalCurrencyResult
        End Function
        
        ''' <summary>
        ''' Request form of GetExchangeRate. Its response holds three outputs: the Double rate plus
        ''' r_sMesg and r_sErrMesg. Callers using this form read all three from the response object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetExchangeRate(ByVal request As PelnoVik.RS_UtilityService.GetExchangeRateRequest) As PelnoVik.RS_UtilityService.GetExchangeRateResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetExchangeRate
            Return MyBase.Channel.GetExchangeRate(request)
        End Function
        
        ''' <summary>
        ''' r_sMesg and r_sErrMesg act in both directions. Whatever text they hold is sent with the
        ''' request, and both are then replaced by the strings in the response. Text a caller leaves
        ''' in them therefore reaches the service and does not survive the call. v_iFxSource comes
        ''' after the two ByRef strings in the parameter list, so positional callers must supply it
        ''' last.
        ''' </summary>
        Public Function GetExchangeRate(ByVal v_RateDate As Date, ByVal v_CommodityCurr As String, ByVal v_PriceCurr As String, ByVal v_iBuyRate As Integer, ByVal v_ExchangeMethod As String, ByVal v_iErrLevel As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String, ByVal v_iFxSource As Integer) As Double
            ' Nine values are copied into the request in parameter order. These include the
            ' current text of the two ByRef strings, placed ahead of v_iFxSource.
            Dim inValue As PelnoVik.RS_UtilityService.GetExchangeRateRequest = New PelnoVik.RS_UtilityService.GetExchangeRateRequest()
            inValue.v_RateDate = v_RateDate
            inValue.v_CommodityCurr = v_CommodityCurr
            inValue.v_PriceCurr = v_PriceCurr
            inValue.v_iBuyRate = v_iBuyRate
            inValue.v_ExchangeMethod = v_ExchangeMethod
            inValue.v_iErrLevel = v_iErrLevel
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            inValue.v_iFxSource = v_iFxSource
            Dim retVal As PelnoVik.RS_UtilityService.GetExchangeRateResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetExchangeRate(inValue)
            ' Both strings are written back only after a response arrives. On an exception they
            ' keep the values the caller passed in.
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
            ' The Double is returned after both strings have been updated. A caller can therefore
            ' inspect r_sMesg and r_sErrMesg as soon as this call returns.
            Return retVal.GetExchangeRateResult
        End Function
        
        ''' <summary>
        ''' Request form of GetDesc.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDesc(ByVal request As PelnoVik.RS_UtilityService.GetDescRequest) As PelnoVik.RS_UtilityService.GetDescResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetDesc
            Return MyBase.Channel.GetDesc(request)
        End Function
        
        ''' <summary>
        ''' Field, table, key column, key value and v_ExtraCondition are all sent as separate
        ''' strings, forwarded exactly as the caller gives them. Only a single String comes back.
        ''' </summary>
        Public Function GetDesc(ByVal v_Field As String, ByVal v_Table As String, ByVal v_PKey As String, ByVal v_KeyRecord As String, ByVal v_ExtraCondition As String) As String
            ' Five Strings fill five request fields of the same names. No quoting, trimming or
            ' checking is applied to any of them on this side.
            Dim inValue As PelnoVik.RS_UtilityService.GetDescRequest = New PelnoVik.RS_UtilityService.GetDescRequest()
            inValue.v_Field = v_Field
            inValue.v_Table = v_Table
            inValue.v_PKey = v_PKey
            inValue.v_KeyRecord = v_KeyRecord
            inValue.v_ExtraCondition = v_ExtraCondition
            Dim retVal As PelnoVik.RS_UtilityService.GetDescResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetDesc(inValue)
            Return retVal.GetDescResult
        End Function
        
        ''' <summary>
        ''' Request form of GetFinYearStart.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFinYearStart(ByVal request As PelnoVik.RS_UtilityService.GetFinYearStartRequest) As PelnoVik.RS_UtilityService.GetFinYearStartResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetFinYearStart
            Return MyBase.Channel.GetFinYearStart(request)
        End Function
        
        ''' <summary>
        ''' GetFinYearStart and GetFinYearEnd are separate operations, so finding both ends of a
        ''' year takes two round trips.
        ''' </summary>
        Public Function GetFinYearStart(ByVal v_FundCode As String, ByVal v_ValDate As Date) As Date
            ' The fund code and valuation date are the only inputs. The Date comes back from
            ' GetFinYearStartResult unchanged.
            Dim inValue As PelnoVik.RS_UtilityService.GetFinYearStartRequest = New PelnoVik.RS_UtilityService.GetFinYearStartRequest()
            inValue.v_FundCode = v_FundCode
            inValue.v_ValDate = v_ValDate
            Dim retVal As PelnoVik.RS_UtilityService.GetFinYearStartResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetFinYearStart(inValue)
            Return retVal.GetFinYearStartResult
        End Function
        
        ''' <summary>
        ''' Request form of GetFinYearEnd.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFinYearEnd(ByVal request As PelnoVik.RS_UtilityService.GetFinYearEndRequest) As PelnoVik.RS_UtilityService.GetFinYearEndResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetFinYearEnd
            Return MyBase.Channel.GetFinYearEnd(request)
        End Function
        
        ''' <summary>
        ''' Same two inputs as GetFinYearStart, sent to the separate end-of-year operation.
        ''' </summary>
        Public Function GetFinYearEnd(ByVal v_FundCode As String, ByVal v_ValDate As Date) As Date
            Dim inValue As PelnoVik.RS_UtilityService.GetFinYearEndRequest = New PelnoVik.RS_UtilityService.GetFinYearEndRequest()
            inValue.v_FundCode = v_FundCode
            inValue.v_ValDate = v_ValDate
            Dim retVal As PelnoVik.RS_UtilityService.GetFinYearEndResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetFinYearEnd(inValue)
            Return retVal.GetFinYearEndResult
        End Function
        
        ''' <summary>
        ''' Longer-named request form for GetCompanySetting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilityService_IUtilityService_GetCompanySetting(ByVal request As PelnoVik.RS_UtilityService.GetCompanySettingRequest) As PelnoVik.RS_UtilityService.GetCompanySettingResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetCompanySetting
            Return MyBase.Channel.GetCompanySetting(request)
        End Function
        
        ''' <summary>
        ''' The setting name is sent as given, and the value comes back as a String. Callers that
        ''' need a number or a flag convert it themselves.
        ''' </summary>
        Public Function GetCompanySetting(ByVal v_strSettingName As String) As String
            Dim inValue As PelnoVik.RS_UtilityService.GetCompanySettingRequest = New PelnoVik.RS_UtilityService.GetCompanySettingRequest()
            inValue.v_strSettingName = v_strSettingName
            Dim retVal As PelnoVik.RS_UtilityService.GetCompanySettingResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetCompanySetting(inValue)
            Return retVal.GetCompanySettingResult
        End Function
        
        ''' <summary>
        ''' Request form of CheckRecExist.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckRecExist(ByVal request As PelnoVik.RS_UtilityService.CheckRecExistRequest) As PelnoVik.RS_UtilityService.CheckRecExistResponse Implements PelnoVik.RS_UtilityService.IUtilityService.CheckRecExist
            Return MyBase.Channel.CheckRecExist(request)
        End Function
        
        ''' <summary>
        ''' Only a Boolean comes back, so the caller cannot tell which row matched or how many did.
        ''' </summary>
        Public Function CheckRecExist(ByVal v_sPrimColName As String, ByVal v_sValue As String, ByVal v_sTableName As String, ByVal o_ExtraCondition As String) As Boolean
            ' All four Strings are required, with no optional default. o_ExtraCondition is sent
            ' even when the caller passes Nothing or an empty string, and this method adds no text
            ' to it.
            Dim inValue As PelnoVik.RS_UtilityService.CheckRecExistRequest = New PelnoVik.RS_UtilityService.CheckRecExistRequest()
            inValue.v_sPrimColName = v_sPrimColName
            inValue.v_sValue = v_sValue
            inValue.v_sTableName = v_sTableName
            inValue.o_ExtraCondition = o_ExtraCondition
            Dim retVal As PelnoVik.RS_UtilityService.CheckRecExistResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).CheckRecExist(inValue)
            Return retVal.CheckRecExistResult
        End Function
        
        ''' <summary>
        ''' Request form of GetCloseCycle.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCloseCycle(ByVal request As PelnoVik.RS_UtilityService.GetCloseCycleRequest) As PelnoVik.RS_UtilityService.GetCloseCycleResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetCloseCycle
            Return MyBase.Channel.GetCloseCycle(request)
        End Function
        
        ''' <summary>
        ''' Fund and stock code are sent together, and the Integer in GetCloseCycleResult is
        ''' returned unchanged.
        ''' </summary>
        Public Function GetCloseCycle(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Integer
            Dim inValue As PelnoVik.RS_UtilityService.GetCloseCycleRequest = New PelnoVik.RS_UtilityService.GetCloseCycleRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_UtilityService.GetCloseCycleResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetCloseCycle(inValue)
            Return retVal.GetCloseCycleResult
        End Function
        
        ''' <summary>
        ''' Request form of GetLookUpData.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLookUpData(ByVal request As PelnoVik.RS_UtilityService.GetLookUpDataRequest) As PelnoVik.RS_UtilityService.GetLookUpDataResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetLookUpData
            Return MyBase.Channel.GetLookUpData(request)
        End Function
        
        ''' <summary>
        ''' The result is typed as dsCALSAVOGeneral.GeneralLookUpDataTable whatever v_sColumnsList asks
        ''' for. All six strings are forwarded as given.
        ''' </summary>
        Public Function GetLookUpData(ByVal v_sColumnsList As String, ByVal v_sTableName As String, ByVal v_sKey As String, Optional ByVal v_sCriteria As String = Nothing, Optional ByVal v_sFilterBy As String = Nothing, Optional ByVal v_sOrderBy As String = Nothing) As dsCALSAVOGeneral.GeneralLookUpDataTable
            ' The three optional parameters default to Nothing and are always copied into the
            ' request. Leaving them out and passing Nothing explicitly therefore send the same
            ' message.
            Dim inValue As PelnoVik.RS_UtilityService.GetLookUpDataRequest = New PelnoVik.RS_UtilityService.GetLookUpDataRequest()
            inValue.v_sColumnsList = v_sColumnsList
            inValue.v_sTableName = v_sTableName
            inValue.v_sKey = v_sKey
            inValue.v_sCriteria = v_sCriteria
            inValue.v_sFilterBy = v_sFilterBy
            inValue.v_sOrderBy = v_sOrderBy
            Dim retVal As PelnoVik.RS_UtilityService.GetLookUpDataResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetLookUpData(inValue)
            Return retVal.GetLookUpDataResult
        End Function
        
        ''' <summary>
        ''' The value comes from the service on every call and is not kept here. To stamp several
        ''' records with one time, call once and reuse the result.
        ''' </summary>
        Public Function g_dtSysNow() As Date Implements PelnoVik.RS_UtilityService.IUtilityService.g_dtSysNow
            ' This is a function on the contract, not a stored value, so every evaluation makes a
            ' call. That includes evaluating it in a debugger watch.
            Return MyBase.Channel.g_dtSysNow
        End Function
        
        ''' <summary>
        ''' Longer-named request form for GetColList.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilityService_IUtilityService_GetColList(ByVal request As PelnoVik.RS_UtilityService.GetColListRequest) As PelnoVik.RS_UtilityService.GetColListResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetColList
            Return MyBase.Channel.GetColList(request)
        End Function
        
        ''' <summary>
        ''' This returns the same dsCALSAVOSystem.sp_DynamicSQLDataTable type as GetDynamicData.
        ''' </summary>
        Public Function GetColList(ByVal v_sTable As String) As dsCALSAVOSystem.sp_DynamicSQLDataTable
            ' Only the table name goes in. This client keeps no reference to the table that comes
            ' back, so the caller may change or dispose of it freely.
            Dim inValue As PelnoVik.RS_UtilityService.GetColListRequest = New PelnoVik.RS_UtilityService.GetColListRequest()
            inValue.v_sTable = v_sTable
            Dim retVal As PelnoVik.RS_UtilityService.GetColListResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetColList(inValue)
            Return retVal.GetColListResult
        End Function
        
        ''' <summary>
        ''' Request form of GetNoOfSettleDays.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetNoOfSettleDays(ByVal request As PelnoVik.RS_UtilityService.GetNoOfSettleDaysRequest) As PelnoVik.RS_UtilityService.GetNoOfSettleDaysResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetNoOfSettleDays
            Return MyBase.Channel.GetNoOfSettleDays(request)
        End Function
        
        ''' <summary>
        ''' The parameters prefixed ov_ are plain ByVal inputs here. Only the Integer result is read
        ''' back from the response.
        ''' </summary>
        Public Function GetNoOfSettleDays(ByVal ov_strExchange As String, ByVal ov_sStockCode As String) As Integer
            Dim inValue As PelnoVik.RS_UtilityService.GetNoOfSettleDaysRequest = New PelnoVik.RS_UtilityService.GetNoOfSettleDaysRequest()
            inValue.ov_strExchange = ov_strExchange
            inValue.ov_sStockCode = ov_sStockCode
            Dim retVal As PelnoVik.RS_UtilityService.GetNoOfSettleDaysResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetNoOfSettleDays(inValue)
            Return retVal.GetNoOfSettleDaysResult
        End Function
        
        ''' <summary>
        ''' Longer-named request form for GetDynamicData.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilityService_IUtilityService_GetDynamicData(ByVal request As PelnoVik.RS_UtilityService.GetDynamicDataRequest) As PelnoVik.RS_UtilityService.GetDynamicDataResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetDynamicData
            Return MyBase.Channel.GetDynamicData(request)
        End Function
        
        ''' <summary>
        ''' v_sSQL is forwarded as one String, with no parameters, escaping or validation on this
        ''' side. Whatever text the caller builds is exactly what the service receives.
        ''' </summary>
        Public Function GetDynamicData(ByVal v_sSQL As String) As dsCALSAVOSystem.sp_DynamicSQLDataTable
            Dim inValue As PelnoVik.RS_UtilityService.GetDynamicDataRequest = New PelnoVik.RS_UtilityService.GetDynamicDataRequest()
            inValue.v_sSQL = v_sSQL
            Dim retVal As PelnoVik.RS_UtilityService.GetDynamicDataResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetDynamicData(inValue)
            Return retVal.GetDynamicDataResult
        End Function
        
        ''' <summary>
        ''' Longer-named request form for GetCounterPartyCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilityService_IUtilityService_GetCounterPartyCode(ByVal request As PelnoVik.RS_UtilityService.GetCounterPartyCodeRequest) As PelnoVik.RS_UtilityService.GetCounterPartyCodeResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetCounterPartyCode
            Return MyBase.Channel.GetCounterPartyCode(request)
        End Function
        
        ''' <summary>
        ''' An account number goes in and a single String comes out, read from
        ''' GetCounterPartyCodeResult.
        ''' </summary>
        Public Function GetCounterPartyCode(ByVal v_sAccNumber As String) As String
            Dim inValue As PelnoVik.RS_UtilityService.GetCounterPartyCodeRequest = New PelnoVik.RS_UtilityService.GetCounterPartyCodeRequest()
            inValue.v_sAccNumber = v_sAccNumber
            Dim retVal As PelnoVik.RS_UtilityService.GetCounterPartyCodeResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetCounterPartyCode(inValue)
            Return retVal.GetCounterPartyCodeResult
        End Function
        
        ''' <summary>
        ''' Request form of GetDBServerName.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDBServerName(ByVal request As PelnoVik.RS_UtilityService.GetDBServerNameRequest) As PelnoVik.RS_UtilityService.GetDBServerNameResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetDBServerName
            Return MyBase.Channel.GetDBServerName(request)
        End Function
        
        ''' <summary>
        ''' No inputs. An empty GetDBServerNameRequest is still sent so that the reply's String can
        ''' be returned.
        ''' </summary>
        Public Function GetDBServerName() As String
            Dim inValue As PelnoVik.RS_UtilityService.GetDBServerNameRequest = New PelnoVik.RS_UtilityService.GetDBServerNameRequest()
            Dim retVal As PelnoVik.RS_UtilityService.GetDBServerNameResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetDBServerName(inValue)
            Return retVal.GetDBServerNameResult
        End Function
        
        ''' <summary>
        ''' The lowercase initial matches the IUtilityService member. VB ignores case in names, and
        ''' the Implements clause ties this method to that member.
        ''' </summary>
        Public Function getRollCheckDate() As Date Implements PelnoVik.RS_UtilityService.IUtilityService.getRollCheckDate
            ' Direct call with no arguments. The Date reply is returned as it is.
            Return MyBase.Channel.getRollCheckDate
        End Function
        
        ''' <summary>
        ''' Request form of GettheTableForReport.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GettheTableForReport(ByVal request As PelnoVik.RS_UtilityService.GettheTableForReportRequest) As PelnoVik.RS_UtilityService.GettheTableForReportResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GettheTableForReport
            Return MyBase.Channel.GettheTableForReport(request)
        End Function
        
        ''' <summary>
        ''' This returns an untyped DataSet, unlike the typed tables returned elsewhere. Table and
        ''' column names are whatever the service puts in it.
        ''' </summary>
        Public Function GettheTableForReport(ByVal v_Table As String, ByVal v_Field As String, ByVal v_FieldValue As String) As System.Data.DataSet
            ' Table, field and field value are forwarded as three separate Strings, with no
            ' change.
            Dim inValue As PelnoVik.RS_UtilityService.GettheTableForReportRequest = New PelnoVik.RS_UtilityService.GettheTableForReportRequest()
            inValue.v_Table = v_Table
            inValue.v_Field = v_Field
            inValue.v_FieldValue = v_FieldValue
            Dim retVal As PelnoVik.RS_UtilityService.GettheTableForReportResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GettheTableForReport(inValue)
            Return retVal.GettheTableForReportResult
        End Function
        
        ''' <summary>
        ''' Request form of GetCycleDetails.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCycleDetails(ByVal request As PelnoVik.RS_UtilityService.GetCycleDetailsRequest) As PelnoVik.RS_UtilityService.GetCycleDetailsResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetCycleDetails
            Return MyBase.Channel.GetCycleDetails(request)
        End Function
        
        ''' <summary>
        ''' v_sCol and v_iCycle are sent together. The return type is String whatever v_sCol is, so
        ''' numeric or date values must be parsed by the caller.
        ''' </summary>
        Public Function GetCycleDetails(ByVal v_sCol As String, ByVal v_iCycle As Integer) As String
            Dim inValue As PelnoVik.RS_UtilityService.GetCycleDetailsRequest = New PelnoVik.RS_UtilityService.GetCycleDetailsRequest()
            inValue.v_sCol = v_sCol
            inValue.v_iCycle = v_iCycle
            Dim retVal As PelnoVik.RS_UtilityService.GetCycleDetailsResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetCycleDetails(inValue)
            Return retVal.GetCycleDetailsResult
        End Function
        
        ''' <summary>
        ''' Request form of GetUserSession.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUserSession(ByVal request As PelnoVik.RS_UtilityService.GetUserSessionRequest) As PelnoVik.RS_UtilityService.GetUserSessionResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetUserSession
            Return MyBase.Channel.GetUserSession(request)
        End Function
        
        ''' <summary>
        ''' The reply is a UserSecurityInfo object from the response. This method returns it without
        ''' any change.
        ''' </summary>
        Public Function GetUserSession() As PelnoVik.RS_UtilityService.UserSecurityInfo
            ' The request carries no fields, so nothing in this message identifies a user. Any
            ' user context has to travel with the channel or the binding instead.
            Dim inValue As PelnoVik.RS_UtilityService.GetUserSessionRequest = New PelnoVik.RS_UtilityService.GetUserSessionRequest()
            Dim retVal As PelnoVik.RS_UtilityService.GetUserSessionResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetUserSession(inValue)
            Return retVal.GetUserSessionResult
        End Function
        
        ''' <summary>
        ''' Direct Boolean call with no arguments. A False reply returns False, while a failed call
        ''' throws, so the two cases stay distinct.
        ''' </summary>
        Public Function GetFixProtocolConnect() As Boolean Implements PelnoVik.RS_UtilityService.IUtilityService.GetFixProtocolConnect
            Return MyBase.Channel.GetFixProtocolConnect
        End Function
        
        ''' <summary>
        ''' Request form of AutoCreateSecurity.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AutoCreateSecurity(ByVal request As PelnoVik.RS_UtilityService.AutoCreateSecurityRequest) As PelnoVik.RS_UtilityService.AutoCreateSecurityResponse Implements PelnoVik.RS_UtilityService.IUtilityService.AutoCreateSecurity
            Return MyBase.Channel.AutoCreateSecurity(request)
        End Function
        
        ''' <summary>
        ''' This call takes eighteen positional arguments, many of them adjacent Strings; the last
        ''' two, rate and basis, may be left out and then go as 0. A swapped pair still compiles,
        ''' so named arguments help keep them straight. Only a Boolean comes back; none of the
        ''' created record's details are returned.
        ''' </summary>
        Public Function AutoCreateSecurity(ByVal v_sStockCode As String, ByVal v_sStockName As String, ByVal v_sStockDesc As String, ByVal v_sProductType As String, ByVal v_sAssetClass As String, ByVal v_sCPCode As String, ByVal v_sSettCurr As String, ByVal v_sAccType As String, ByVal v_sSecPdfTable As String, ByVal v_sSecPdfType As String, ByVal v_iCycle As Integer, ByVal v_bApprove As Boolean, ByVal v_sDevFloatCurr As String, ByVal v_sDevFixCode As String, ByVal v_iCalcMethod As Integer, ByVal v_sCurrencyPair As String, Optional ByVal v_dIntRate As Double = 0, Optional ByVal v_iBasis As Integer = 0) As Boolean
            ' Eighteen fields are copied one for one in parameter order. v_dIntRate and v_iBasis
            ' are always set, to 0 when the caller leaves them out, so the service cannot tell an
            ' omitted value from an explicit 0.
            Dim inValue As PelnoVik.RS_UtilityService.AutoCreateSecurityRequest = New PelnoVik.RS_UtilityService.AutoCreateSecurityRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sStockName = v_sStockName
            inValue.v_sStockDesc = v_sStockDesc
            inValue.v_sProductType = v_sProductType
            inValue.v_sAssetClass = v_sAssetClass
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sSettCurr = v_sSettCurr
            inValue.v_sAccType = v_sAccType
            inValue.v_sSecPdfTable = v_sSecPdfTable
            inValue.v_sSecPdfType = v_sSecPdfType
            inValue.v_iCycle = v_iCycle
            inValue.v_bApprove = v_bApprove
            inValue.v_sDevFloatCurr = v_sDevFloatCurr
            inValue.v_sDevFixCode = v_sDevFixCode
            inValue.v_iCalcMethod = v_iCalcMethod
            inValue.v_sCurrencyPair = v_sCurrencyPair
            inValue.v_dIntRate = v_dIntRate
            inValue.v_iBasis = v_iBasis
            Dim retVal As PelnoVik.RS_UtilityService.AutoCreateSecurityResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).AutoCreateSecurity(inValue)
            Return retVal.AutoCreateSecurityResult
        End Function
        
        ''' <summary>
        ''' Request form of CalcCcyPairExchgRate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CalcCcyPairExchgRate(ByVal request As PelnoVik.RS_UtilityService.CalcCcyPairExchgRateRequest) As PelnoVik.RS_UtilityService.CalcCcyPairExchgRateResponse Implements PelnoVik.RS_UtilityService.IUtilityService.CalcCcyPairExchgRate
            Return MyBase.Channel.CalcCcyPairExchgRate(request)
        End Function
        
        ''' <summary>
        ''' The result is computed by the service from the two currency and amount pairs. This
        ''' method only packs the five values and returns the Double.
        ''' </summary>
        Public Function CalcCcyPairExchgRate(ByVal v_sCurrencyPair As String, ByVal v_sCurrency1 As String, ByVal v_dAmount1 As Double, ByVal v_sCurrency2 As String, ByVal v_dAmount2 As Double) As Double
            ' Both currency and amount pairs are sent as they are. For example, 100 in the first
            ' currency and 135 in the second go over as 100 and 135, and no division is done here.
            ' The Double returned is whatever the service computes.
            Dim inValue As PelnoVik.RS_UtilityService.CalcCcyPairExchgRateRequest = New PelnoVik.RS_UtilityService.CalcCcyPairExchgRateRequest()
            inValue.v_sCurrencyPair = v_sCurrencyPair
            inValue.v_sCurrency1 = v_sCurrency1
            inValue.v_dAmount1 = v_dAmount1
            inValue.v_sCurrency2 = v_sCurrency2
            inValue.v_dAmount2 = v_dAmount2
            Dim retVal As PelnoVik.RS_UtilityService.CalcCcyPairExchgRateResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).CalcCcyPairExchgRate(inValue)
            Return retVal.CalcCcyPairExchgRateResult
        End Function
        
        ''' <summary>
        ''' Request form of GetAmountByCcyPairExchg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmountByCcyPairExchg(ByVal request As PelnoVik.RS_UtilityService.GetAmountByCcyPairExchgRequest) As PelnoVik.RS_UtilityService.GetAmountByCcyPairExchgResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetAmountByCcyPairExchg
            Return MyBase.Channel.GetAmountByCcyPairExchg(request)
        End Function
        
        ''' <summary>
        ''' Both the amount and the rate are supplied by the caller, and the result is worked out
        ''' remotely. Each conversion is therefore its own round trip.
        ''' </summary>
        Public Function GetAmountByCcyPairExchg(ByVal v_sCurrencyPair As String, ByVal v_sCurrency As String, ByVal v_dAmount As Double, ByVal v_dExchgRate As Double) As Double
            ' The amount and the rate both come from the caller. The converted Double is read from
            ' GetAmountByCcyPairExchgResult without further rounding.
            Dim inValue As PelnoVik.RS_UtilityService.GetAmountByCcyPairExchgRequest = New PelnoVik.RS_UtilityService.GetAmountByCcyPairExchgRequest()
            inValue.v_sCurrencyPair = v_sCurrencyPair
            inValue.v_sCurrency = v_sCurrency
            inValue.v_dAmount = v_dAmount
            inValue.v_dExchgRate = v_dExchgRate
            Dim retVal As PelnoVik.RS_UtilityService.GetAmountByCcyPairExchgResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetAmountByCcyPairExchg(inValue)
            Return retVal.GetAmountByCcyPairExchgResult
        End Function
        
        ''' <summary>
        ''' v_iEncryptDecrypt is sent unchecked as a plain argument. The only reply is a Boolean, so
        ''' no data other than that flag comes back through this call.
        ''' </summary>
        Public Function PerformEncryptionDecryption(ByVal v_iEncryptDecrypt As Integer) As Boolean Implements PelnoVik.RS_UtilityService.IUtilityService.PerformEncryptionDecryption
            Return MyBase.Channel.PerformEncryptionDecryption(v_iEncryptDecrypt)
        End Function
        
        ''' <summary>
        ''' Request form of GetGSTRateByCountryNDate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGSTRateByCountryNDate(ByVal request As PelnoVik.RS_UtilityService.GetGSTRateByCountryNDateRequest) As PelnoVik.RS_UtilityService.GetGSTRateByCountryNDateResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetGSTRateByCountryNDate
            Return MyBase.Channel.GetGSTRateByCountryNDate(request)
        End Function
        
        ''' <summary>
        ''' Country, settlement currency and date are all required. The Double is returned as the
        ''' service sends it, with no scaling between percent and fraction applied here.
        ''' </summary>
        Public Function GetGSTRateByCountryNDate(ByVal v_sCountryID As String, ByVal v_sSettCurrency As String, ByVal v_Date As Date) As Double
            Dim inValue As PelnoVik.RS_UtilityService.GetGSTRateByCountryNDateRequest = New PelnoVik.RS_UtilityService.GetGSTRateByCountryNDateRequest()
            inValue.v_sCountryID = v_sCountryID
            inValue.v_sSettCurrency = v_sSettCurrency
            inValue.v_Date = v_Date
            Dim retVal As PelnoVik.RS_UtilityService.GetGSTRateByCountryNDateResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetGSTRateByCountryNDate(inValue)
            Return retVal.GetGSTRateByCountryNDateResult
        End Function
        
        ''' <summary>
        ''' Direct call with no inputs. The Double reply is returned unchanged.
        ''' </summary>
        Public Function GetBndYieldTolerance() As Double Implements PelnoVik.RS_UtilityService.IUtilityService.GetBndYieldTolerance
            Return MyBase.Channel.GetBndYieldTolerance
        End Function
        
        ''' <summary>
        ''' Longer-named request form for GetFundCycle.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilityService_IUtilityService_GetFundCycle(ByVal request As PelnoVik.RS_UtilityService.GetFundCycleRequest) As PelnoVik.RS_UtilityService.GetFundCycleResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetFundCycle
            Return MyBase.Channel.GetFundCycle(request)
        End Function
        
        ''' <summary>
        ''' One fund code in, and the Integer in GetFundCycleResult comes back unchanged.
        ''' </summary>
        Public Function GetFundCycle(ByVal v_sFundCode As String) As Integer
            Dim inValue As PelnoVik.RS_UtilityService.GetFundCycleRequest = New PelnoVik.RS_UtilityService.GetFundCycleRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_UtilityService.GetFundCycleResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetFundCycle(inValue)
            Return retVal.GetFundCycleResult
        End Function
        
        ''' <summary>
        ''' Longer-named request form for GetFundType.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilityService_IUtilityService_GetFundType(ByVal request As PelnoVik.RS_UtilityService.GetFundTypeRequest) As PelnoVik.RS_UtilityService.GetFundTypeResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetFundType
            Return MyBase.Channel.GetFundType(request)
        End Function
        
        ''' <summary>
        ''' Returns an Integer from GetFundTypeResult. Any mapping of that number to a meaning
        ''' happens outside this class.
        ''' </summary>
        Public Function GetFundType(ByVal v_sFundCode As String) As Integer
            Dim inValue As PelnoVik.RS_UtilityService.GetFundTypeRequest = New PelnoVik.RS_UtilityService.GetFundTypeRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_UtilityService.GetFundTypeResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetFundType(inValue)
            Return retVal.GetFundTypeResult
        End Function
        
        ''' <summary>
        ''' Longer-named request form for GetStockCycle.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilityService_IUtilityService_GetStockCycle(ByVal request As PelnoVik.RS_UtilityService.GetStockCycleRequest) As PelnoVik.RS_UtilityService.GetStockCycleResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetStockCycle
            Return MyBase.Channel.GetStockCycle(request)
        End Function
        
        ''' <summary>
        ''' Stock-code counterpart of GetFundCycle, returning an Integer.
        ''' </summary>
        Public Function GetStockCycle(ByVal v_sStockCode As String) As Integer
            Dim inValue As PelnoVik.RS_UtilityService.GetStockCycleRequest = New PelnoVik.RS_UtilityService.GetStockCycleRequest()
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_UtilityService.GetStockCycleResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetStockCycle(inValue)
            Return retVal.GetStockCycleResult
        End Function
        
        ''' <summary>
        ''' Request form of GetCashCycle, sharing its name with the two-String overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashCycle(ByVal request As PelnoVik.RS_UtilityService.GetCashCycleRequest) As PelnoVik.RS_UtilityService.GetCashCycleResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetCashCycle
            Return MyBase.Channel.GetCashCycle(request)
        End Function
        
        ''' <summary>
        ''' Takes both a fund code and a stock code, whereas GetFundCycle and GetStockCycle each
        ''' take one.
        ''' </summary>
        Public Function GetCashCycle(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Integer
            Dim inValue As PelnoVik.RS_UtilityService.GetCashCycleRequest = New PelnoVik.RS_UtilityService.GetCashCycleRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_UtilityService.GetCashCycleResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetCashCycle(inValue)
            Return retVal.GetCashCycleResult
        End Function
        
        ''' <summary>
        ''' Longer-named request form for CheckExtFundMng.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilityService_IUtilityService_CheckExtFundMng(ByVal request As PelnoVik.RS_UtilityService.CheckExtFundMngRequest) As PelnoVik.RS_UtilityService.CheckExtFundMngResponse Implements PelnoVik.RS_UtilityService.IUtilityService.CheckExtFundMng
            Return MyBase.Channel.CheckExtFundMng(request)
        End Function
        
        ''' <summary>
        ''' One fund code in and one Boolean out. A False reply and a thrown exception remain
        ''' distinct outcomes.
        ''' </summary>
        Public Function CheckExtFundMng(ByVal v_sFundCode As String) As Boolean
            Dim inValue As PelnoVik.RS_UtilityService.CheckExtFundMngRequest = New PelnoVik.RS_UtilityService.CheckExtFundMngRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_UtilityService.CheckExtFundMngResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).CheckExtFundMng(inValue)
            Return retVal.CheckExtFundMngResult
        End Function
        
        ''' <summary>
        ''' Longer-named request form for GetFundCshAccruedValuation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilityService_IUtilityService_GetFundCshAccruedValuation(ByVal request As PelnoVik.RS_UtilityService.GetFundCshAccruedValuationRequest) As PelnoVik.RS_UtilityService.GetFundCshAccruedValuationResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetFundCshAccruedValuation
            Return MyBase.Channel.GetFundCshAccruedValuation(request)
        End Function
        
        ''' <summary>
        ''' The result is an Integer, passed through from GetFundCshAccruedValuationResult without
        ''' conversion.
        ''' </summary>
        Public Function GetFundCshAccruedValuation(ByVal v_sFundCode As String) As Integer
            Dim inValue As PelnoVik.RS_UtilityService.GetFundCshAccruedValuationRequest = New PelnoVik.RS_UtilityService.GetFundCshAccruedValuationRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_UtilityService.GetFundCshAccruedValuationResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetFundCshAccruedValuation(inValue)
            Return retVal.GetFundCshAccruedValuationResult
        End Function
        
        ''' <summary>
        ''' Request form of GetLorvoVexPositionMstHstByFundGrpDate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLorvoVexPositionMstHstByFundGrpDate(ByVal request As PelnoVik.RS_UtilityService.GetLorvoVexPositionMstHstByFundGrpDateRequest) As PelnoVik.RS_UtilityService.GetLorvoVexPositionMstHstByFundGrpDateResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetLorvoVexPositionMstHstByFundGrpDate
            Return MyBase.Channel.GetLorvoVexPositionMstHstByFundGrpDate(request)
        End Function
        
        ''' <summary>
        ''' The reply is typed as DsProGenFo.LorvoVexPositionMstHst_OverviewDataTable.
        ''' </summary>
        Public Function GetLorvoVexPositionMstHstByFundGrpDate(ByVal v_sFundGrpCode As String, ByVal v_dtHistoryDate As Date) As DsProGenFo.LorvoVexPositionMstHst_OverviewDataTable
            ' The fund group code and the history date are the only inputs, and the typed table is
            ' returned as deserialized.
            Dim inValue As PelnoVik.RS_UtilityService.GetLorvoVexPositionMstHstByFundGrpDateRequest = New PelnoVik.RS_UtilityService.GetLorvoVexPositionMstHstByFundGrpDateRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_dtHistoryDate = v_dtHistoryDate
            Dim retVal As PelnoVik.RS_UtilityService.GetLorvoVexPositionMstHstByFundGrpDateResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetLorvoVexPositionMstHstByFundGrpDate(inValue)
            Return retVal.GetLorvoVexPositionMstHstByFundGrpDateResult
        End Function
        
        ''' <summary>
        ''' Request form of StockViewDropdownList.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function StockViewDropdownList(ByVal request As PelnoVik.RS_UtilityService.StockViewDropdownListRequest) As PelnoVik.RS_UtilityService.StockViewDropdownListResponse Implements PelnoVik.RS_UtilityService.IUtilityService.StockViewDropdownList
            Return MyBase.Channel.StockViewDropdownList(request)
        End Function
        
        ''' <summary>
        ''' v_sHistoryDate is a Date, despite the s in its prefix.
        ''' </summary>
        Public Function StockViewDropdownList(ByVal v_sProductType As String, ByVal v_sStockFilter As String, ByVal v_sHistoryDate As Date) As dsCALSAVOCommon.StockViewDropListDataTable
            ' The Date parameter is copied into the request field that shares its s-prefixed name,
            ' so the value travels as a Date.
            Dim inValue As PelnoVik.RS_UtilityService.StockViewDropdownListRequest = New PelnoVik.RS_UtilityService.StockViewDropdownListRequest()
            inValue.v_sProductType = v_sProductType
            inValue.v_sStockFilter = v_sStockFilter
            inValue.v_sHistoryDate = v_sHistoryDate
            Dim retVal As PelnoVik.RS_UtilityService.StockViewDropdownListResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).StockViewDropdownList(inValue)
            Return retVal.StockViewDropdownListResult
        End Function
        
        ''' <summary>
        ''' Request form of GetLorvoVexNavTwrrHstProductMarketValueChartData.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLorvoVexNavTwrrHstProductMarketValueChartData(ByVal request As PelnoVik.RS_UtilityService.GetLorvoVexNavTwrrHstProductMarketValueChartDataRequest) As PelnoVik.RS_UtilityService.GetLorvoVexNavTwrrHstProductMarketValueChartDataResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetLorvoVexNavTwrrHstProductMarketValueChartData
            Return MyBase.Channel.GetLorvoVexNavTwrrHstProductMarketValueChartData(request)
        End Function
        
        ''' <summary>
        ''' Start and end dates are sent as given. Nothing here checks that v_dtStartDate falls
        ''' before v_dtEndDate.
        ''' </summary>
        Public Function GetLorvoVexNavTwrrHstProductMarketValueChartData(ByVal v_sFundGrp As String, ByVal v_sProductType As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As DsProGenFo.pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable
            Dim inValue As PelnoVik.RS_UtilityService.GetLorvoVexNavTwrrHstProductMarketValueChartDataRequest = New PelnoVik.RS_UtilityService.GetLorvoVexNavTwrrHstProductMarketValueChartDataRequest()
            inValue.v_sFundGrp = v_sFundGrp
            inValue.v_sProductType = v_sProductType
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            Dim retVal As PelnoVik.RS_UtilityService.GetLorvoVexNavTwrrHstProductMarketValueChartDataResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetLorvoVexNavTwrrHstProductMarketValueChartData(inValue)
            Return retVal.GetLorvoVexNavTwrrHstProductMarketValueChartDataResult
        End Function
        
        ''' <summary>
        ''' Request form of GetTranInvType.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTranInvType(ByVal request As PelnoVik.RS_UtilityService.GetTranInvTypeRequest) As PelnoVik.RS_UtilityService.GetTranInvTypeResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetTranInvType
            Return MyBase.Channel.GetTranInvType(request)
        End Function
        
        ''' <summary>
        ''' Six inputs, including the v_bDefault flag, go into one request. The String result is
        ''' returned unchanged.
        ''' </summary>
        Public Function GetTranInvType(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sProductType As String, ByVal v_dtAccDate As Date, ByVal v_sMasterID As String, ByVal v_bDefault As Boolean) As String
            Dim inValue As PelnoVik.RS_UtilityService.GetTranInvTypeRequest = New PelnoVik.RS_UtilityService.GetTranInvTypeRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sProductType = v_sProductType
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sMasterID = v_sMasterID
            inValue.v_bDefault = v_bDefault
            Dim retVal As PelnoVik.RS_UtilityService.GetTranInvTypeResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetTranInvType(inValue)
            Return retVal.GetTranInvTypeResult
        End Function
        
        ''' <summary>
        ''' Longer-named request form for GetExpFlagByFund.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilityService_IUtilityService_GetExpFlagByFund(ByVal request As PelnoVik.RS_UtilityService.GetExpFlagByFundRequest) As PelnoVik.RS_UtilityService.GetExpFlagByFundResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetExpFlagByFund
            Return MyBase.Channel.GetExpFlagByFund(request)
        End Function
        
        ''' <summary>
        ''' One fund code in and one Boolean out, read from GetExpFlagByFundResult.
        ''' </summary>
        Public Function GetExpFlagByFund(ByVal v_sFundCode As String) As Boolean
            Dim inValue As PelnoVik.RS_UtilityService.GetExpFlagByFundRequest = New PelnoVik.RS_UtilityService.GetExpFlagByFundRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_UtilityService.GetExpFlagByFundResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetExpFlagByFund(inValue)
            Return retVal.GetExpFlagByFundResult
        End Function
        
        ''' <summary>
        ''' Longer-named request form for GetGSTExpFlagByFund.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilityService_IUtilityService_GetGSTExpFlagByFund(ByVal request As PelnoVik.RS_UtilityService.GetGSTExpFlagByFundRequest) As PelnoVik.RS_UtilityService.GetGSTExpFlagByFundResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetGSTExpFlagByFund
            Return MyBase.Channel.GetGSTExpFlagByFund(request)
        End Function
        
        ''' <summary>
        ''' Same fund-code key as GetExpFlagByFund but a separate operation, so asking for both
        ''' flags takes two round trips.
        ''' </summary>
        Public Function GetGSTExpFlagByFund(ByVal v_sFundCode As String) As Boolean
            Dim inValue As PelnoVik.RS_UtilityService.GetGSTExpFlagByFundRequest = New PelnoVik.RS_UtilityService.GetGSTExpFlagByFundRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_UtilityService.GetGSTExpFlagByFundResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetGSTExpFlagByFund(inValue)
            Return retVal.GetGSTExpFlagByFundResult
        End Function
        
        ''' <summary>
        ''' Its argument is a RemoteFileInfo rather than a class named with a Request suffix, the
        ''' one pairing in this class that differs from that pattern. It returns the
        ''' UploadFileResponse object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UploadFile(ByVal request As PelnoVik.RS_UtilityService.RemoteFileInfo) As PelnoVik.RS_UtilityService.UploadFileResponse Implements PelnoVik.RS_UtilityService.IUtilityService.UploadFile
            Return MyBase.Channel.UploadFile(request)
        End Function
        
        ''' <summary>
        ''' FileByteStream is read while the call runs, so it must stay open and readable until
        ''' UploadFile returns. FileName, FileOption and UserId travel in the same RemoteFileInfo
        ''' message. Because this is a Sub, any reply is dropped, and failure shows only as an
        ''' exception.
        ''' </summary>
        Public Sub UploadFile(ByVal FileName As String, ByVal FileOption As String, ByVal UserId As String, ByVal FileByteStream As System.IO.Stream)
            ' Four fields are filled. The stream is stored by reference, not copied, so its
            ' contents are read during the send, starting from its current position.
            Dim inValue As PelnoVik.RS_UtilityService.RemoteFileInfo = New PelnoVik.RS_UtilityService.RemoteFileInfo()
            inValue.FileName = FileName
            inValue.FileOption = FileOption
            inValue.UserId = UserId
            inValue.FileByteStream = FileByteStream
            ' The UploadFileResponse is discarded. Callers of this overload cannot see anything
            ' the service puts in it; use the request form if they need to.
            CType(Me,PelnoVik.RS_UtilityService.IUtilityService).UploadFile(inValue)
        End Sub
        
        ''' <summary>
        ''' Request form of DownloadFile.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DownloadFile(ByVal request As PelnoVik.RS_UtilityService.DownloadFileRequest) As PelnoVik.RS_UtilityService.DownloadFileResponse Implements PelnoVik.RS_UtilityService.IUtilityService.DownloadFile
            Return MyBase.Channel.DownloadFile(request)
        End Function
        
        ''' <summary>
        ''' The stream from the response is returned as it is, without being read or copied here.
        ''' The caller owns it and should close it once it has been read.
        ''' </summary>
        Public Function DownloadFile(ByVal DownloadType As String, ByVal fileName As String) As System.IO.Stream
            ' DownloadType and fileName are sent as given, and the lowercase fileName matches the
            ' request field it fills.
            Dim inValue As PelnoVik.RS_UtilityService.DownloadFileRequest = New PelnoVik.RS_UtilityService.DownloadFileRequest()
            inValue.DownloadType = DownloadType
            inValue.fileName = fileName
            Dim retVal As PelnoVik.RS_UtilityService.DownloadFileResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).DownloadFile(inValue)
            ' This method does not read, wrap or close the stream. Releasing whatever the reply
            ' holds depends on the caller reading and closing it.
            Return retVal.DownloadFileResult
        End Function
        
        ''' <summary>
        ''' Longer-named request form for GetFundFXSource.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UtilityService_IUtilityService_GetFundFXSource(ByVal request As PelnoVik.RS_UtilityService.GetFundFXSourceRequest) As PelnoVik.RS_UtilityService.GetFundFXSourceResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetFundFXSource
            Return MyBase.Channel.GetFundFXSource(request)
        End Function
        
        ''' <summary>
        ''' Returns the Integer from GetFundFXSourceResult for one fund code.
        ''' </summary>
        Public Function GetFundFXSource(ByVal v_sFundCode As String) As Integer
            Dim inValue As PelnoVik.RS_UtilityService.GetFundFXSourceRequest = New PelnoVik.RS_UtilityService.GetFundFXSourceRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_UtilityService.GetFundFXSourceResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetFundFXSource(inValue)
            Return retVal.GetFundFXSourceResult
        End Function
        
        ''' <summary>
        ''' Request form of GenerateAndDownloadISSHoldingReport.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateAndDownloadISSHoldingReport(ByVal request As PelnoVik.RS_UtilityService.GenerateAndDownloadISSHoldingReportRequest) As PelnoVik.RS_UtilityService.GenerateAndDownloadISSHoldingReportResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GenerateAndDownloadISSHoldingReport
            Return MyBase.Channel.GenerateAndDownloadISSHoldingReport(request)
        End Function
        
        ''' <summary>
        ''' The report comes back as a stream with the same ownership as DownloadFile: the caller
        ''' reads it and then closes it.
        ''' </summary>
        Public Function GenerateAndDownloadISSHoldingReport(ByVal HistoryDate As Date, ByVal qFundGrpCode As String) As System.IO.Stream
            ' The history date and fund group code are the only inputs. The stream in the response
            ' is returned untouched.
            Dim inValue As PelnoVik.RS_UtilityService.GenerateAndDownloadISSHoldingReportRequest = New PelnoVik.RS_UtilityService.GenerateAndDownloadISSHoldingReportRequest()
            inValue.HistoryDate = HistoryDate
            inValue.qFundGrpCode = qFundGrpCode
            Dim retVal As PelnoVik.RS_UtilityService.GenerateAndDownloadISSHoldingReportResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GenerateAndDownloadISSHoldingReport(inValue)
            Return retVal.GenerateAndDownloadISSHoldingReportResult
        End Function
        
        ''' <summary>
        ''' Direct call: one Date in, one Date out, with no request object.
        ''' </summary>
        Public Function GetAgencyLstCLoseDate(ByVal v_dtValueDate As Date) As Date Implements PelnoVik.RS_UtilityService.IUtilityService.GetAgencyLstCLoseDate
            Return MyBase.Channel.GetAgencyLstCLoseDate(v_dtValueDate)
        End Function
        
        ''' <summary>
        ''' Direct call with no inputs, returning the Date reply as it is.
        ''' </summary>
        Public Function GetAgencyCurrCloseDate() As Date Implements PelnoVik.RS_UtilityService.IUtilityService.GetAgencyCurrCloseDate
            Return MyBase.Channel.GetAgencyCurrCloseDate
        End Function
        
        ''' <summary>
        ''' Only a Boolean comes back. Nothing produced by this call is returned to this client.
        ''' </summary>
        Public Function GenerateValnenixCustodyClientOnBoardingFile(ByVal startDate As Date, ByVal endDate As Date) As Boolean Implements PelnoVik.RS_UtilityService.IUtilityService.GenerateValnenixCustodyClientOnBoardingFile
            ' The two dates go to the channel as plain arguments. No check is made here that
            ' startDate precedes endDate.
            Return MyBase.Channel.GenerateValnenixCustodyClientOnBoardingFile(startDate, endDate)
        End Function
        
        ''' <summary>
        ''' Request form of GetTaxRateByTaxCodeNDate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTaxRateByTaxCodeNDate(ByVal request As PelnoVik.RS_UtilityService.GetTaxRateByTaxCodeNDateRequest) As PelnoVik.RS_UtilityService.GetTaxRateByTaxCodeNDateResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetTaxRateByTaxCodeNDate
            Return MyBase.Channel.GetTaxRateByTaxCodeNDate(request)
        End Function
        
        ''' <summary>
        ''' This takes the same six arguments as GetTaxFixAmtByTaxCodeNDate. A caller needing both
        ''' values makes two separate round trips.
        ''' </summary>
        Public Function GetTaxRateByTaxCodeNDate(ByVal v_sTaxCode As String, ByVal v_dtValueDate As Date, ByVal v_sCountryID As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sCPCode As String) As Double
            ' Six inputs are copied in parameter order, with four adjacent Strings after the date.
            ' Swapping any two of those Strings still compiles.
            Dim inValue As PelnoVik.RS_UtilityService.GetTaxRateByTaxCodeNDateRequest = New PelnoVik.RS_UtilityService.GetTaxRateByTaxCodeNDateRequest()
            inValue.v_sTaxCode = v_sTaxCode
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_sCountryID = v_sCountryID
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sCPCode = v_sCPCode
            Dim retVal As PelnoVik.RS_UtilityService.GetTaxRateByTaxCodeNDateResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetTaxRateByTaxCodeNDate(inValue)
            Return retVal.GetTaxRateByTaxCodeNDateResult
        End Function
        
        ''' <summary>
        ''' Request form of GetTaxFixAmtByTaxCodeNDate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTaxFixAmtByTaxCodeNDate(ByVal request As PelnoVik.RS_UtilityService.GetTaxFixAmtByTaxCodeNDateRequest) As PelnoVik.RS_UtilityService.GetTaxFixAmtByTaxCodeNDateResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetTaxFixAmtByTaxCodeNDate
            Return MyBase.Channel.GetTaxFixAmtByTaxCodeNDate(request)
        End Function
        
        ''' <summary>
        ''' The parameter list is identical to GetTaxRateByTaxCodeNDate; only the operation invoked
        ''' differs.
        ''' </summary>
        Public Function GetTaxFixAmtByTaxCodeNDate(ByVal v_sTaxCode As String, ByVal v_dtValueDate As Date, ByVal v_sCountryID As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sCPCode As String) As Double
            ' The fields are filled in the same order as GetTaxRateByTaxCodeNDate. The Double read
            ' back is GetTaxFixAmtByTaxCodeNDateResult.
            Dim inValue As PelnoVik.RS_UtilityService.GetTaxFixAmtByTaxCodeNDateRequest = New PelnoVik.RS_UtilityService.GetTaxFixAmtByTaxCodeNDateRequest()
            inValue.v_sTaxCode = v_sTaxCode
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_sCountryID = v_sCountryID
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sCPCode = v_sCPCode
            Dim retVal As PelnoVik.RS_UtilityService.GetTaxFixAmtByTaxCodeNDateResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetTaxFixAmtByTaxCodeNDate(inValue)
            Return retVal.GetTaxFixAmtByTaxCodeNDateResult
        End Function
        
        ''' <summary>
        ''' Request form of GetUpfrontFeeNTax. Its response carries both output amounts, which a
        ''' caller of this form reads directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUpfrontFeeNTax(ByVal request As PelnoVik.RS_UtilityService.GetUpfrontFeeNTaxRequest) As PelnoVik.RS_UtilityService.GetUpfrontFeeNTaxResponse Implements PelnoVik.RS_UtilityService.IUtilityService.GetUpfrontFeeNTax
            Return MyBase.Channel.GetUpfrontFeeNTax(request)
        End Function
        
        ''' <summary>
        ''' r_dUpforntAmt and r_dUpfrontTax are the outputs of this Sub. Their incoming values are
        ''' also sent with the request, and both are overwritten from the response. The parameter
        ''' keeps the spelling r_dUpforntAmt because that is the request and response field name it
        ''' is copied to and from.
        ''' </summary>
        Public Sub GetUpfrontFeeNTax(ByVal v_dtValueDate As Date, ByVal v_dUpfrontRate As Double, ByVal v_dGrossProceed As Double, ByVal v_sStockCode As String, ByVal v_dOvrUpfrontAmt As Double, ByRef r_dUpforntAmt As Double, ByRef r_dUpfrontTax As Double)
            ' Seven values go into the request. For example, with both ByRef variables at 0 on
            ' entry, the request carries those zeros, and after the reply they hold the amount and
            ' tax the response returns.
            Dim inValue As PelnoVik.RS_UtilityService.GetUpfrontFeeNTaxRequest = New PelnoVik.RS_UtilityService.GetUpfrontFeeNTaxRequest()
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_dUpfrontRate = v_dUpfrontRate
            inValue.v_dGrossProceed = v_dGrossProceed
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dOvrUpfrontAmt = v_dOvrUpfrontAmt
            inValue.r_dUpforntAmt = r_dUpforntAmt
            inValue.r_dUpfrontTax = r_dUpfrontTax
            Dim retVal As PelnoVik.RS_UtilityService.GetUpfrontFeeNTaxResponse = CType(Me,PelnoVik.RS_UtilityService.IUtilityService).GetUpfrontFeeNTax(inValue)
            ' These copy-backs run only when a response has arrived. If the call throws, both
            ' ByRef variables keep the values the caller passed in.
            r_dUpforntAmt = retVal.r_dUpforntAmt
            r_dUpfrontTax = retVal.r_dUpfrontTax
        End Sub
    End Class
End Namespace
