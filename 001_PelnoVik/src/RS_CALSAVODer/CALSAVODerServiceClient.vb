Option Strict On
Option Explicit On


Namespace RS_CALSAVODer
    
    ''' <summary>
    ''' Client proxy for the ISDFDerService contract. It inherits ClientBase and implements the same
    ''' interface, so each operation hands its request to the channel the base class builds from the
    ''' endpoint chosen at construction. Each instance owns one channel. ClientBase implements
    ''' IDisposable, and Close throws on a channel in the Faulted state while Abort does not.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CALSAVODerServiceClient
        Inherits System.ServiceModel.ClientBase(Of ISDFDerService)
        Implements ISDFDerService
        
        ''' <summary>
        ''' With no arguments, ClientBase looks in configuration for the client endpoint whose
        ''' contract is ISDFDerService, and throws InvalidOperationException if there is none or
        ''' more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the client endpoint element whose name equals endpointConfigurationName, which is
        ''' how two configured endpoints for this contract are told apart.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviours from the named endpoint element but sends to remoteAddress
        ''' instead of the configured address; the string must parse as a URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Like the string overload, but an EndpointAddress can carry identity and headers as well
        ''' as the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint from code alone and reads no configuration, so binding and
        ''' remoteAddress together define where and how messages go.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Every operation below has this shape: the call blocks until the reply arrives or the
        ''' binding's send timeout passes, and the first call opens the channel if it is not open
        ''' yet. A service fault arrives as a FaultException and a transport error as a
        ''' CommunicationException, and either can leave the channel faulted for later calls.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddDerSecurity(ByVal request As AddDerSecurityRequest) As AddDerSecurityResponse Implements ISDFDerService.AddDerSecurity
            ' Channel is ClientBase's typed proxy for ISDFDerService, created on first use and
            ' reused by every method of this instance.
            Return MyBase.Channel.AddDerSecurity(request)
        End Function
        
        ''' <summary>
        ''' Returns the GetDerSecuritysResponse the channel deserialises; request and reply are
        ''' message contracts, so their wrapper element names shape the XML on the wire.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDerSecuritys(ByVal request As GetDerSecuritysRequest) As GetDerSecuritysResponse Implements ISDFDerService.GetDerSecuritys
            Return MyBase.Channel.GetDerSecuritys(request)
        End Function
        
        ''' <summary>
        ''' Passes the request to the channel as given, with no checks of its own; any lookup by
        ''' stock code happens in the service.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDerSecurityByStockCode(ByVal request As GetDerSecurityByStockCodeRequest) As GetDerSecurityByStockCodeResponse Implements ISDFDerService.GetDerSecurityByStockCode
            Return MyBase.Channel.GetDerSecurityByStockCode(request)
        End Function
        
        ''' <summary>
        ''' A separate operation with its own request and reply types, not an option of
        ''' GetDerSecurityByStockCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDerSecurityByStockCodeView(ByVal request As GetDerSecurityByStockCodeViewRequest) As GetDerSecurityByStockCodeViewResponse Implements ISDFDerService.GetDerSecurityByStockCodeView
            Return MyBase.Channel.GetDerSecurityByStockCodeView(request)
        End Function
        
        ''' <summary>
        ''' Returns the reply unchanged; this client keeps no state of its own beyond the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CreateDerivativeSecurity(ByVal request As CreateDerivativeSecurityRequest) As CreateDerivativeSecurityResponse Implements ISDFDerService.CreateDerivativeSecurity
            Return MyBase.Channel.CreateDerivativeSecurity(request)
        End Function
        
        ''' <summary>
        ''' Same forwarding pattern as the other reads, with nothing cached between calls.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDerType(ByVal request As GetDerTypeRequest) As GetDerTypeResponse Implements ISDFDerService.GetDerType
            Return MyBase.Channel.GetDerType(request)
        End Function
        
        ''' <summary>
        ''' Each call yields a new response object built by the deserializer.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetHedgeCurrByFundCode(ByVal request As GetHedgeCurrByFundCodeRequest) As GetHedgeCurrByFundCodeResponse Implements ISDFDerService.GetHedgeCurrByFundCode
            Return MyBase.Channel.GetHedgeCurrByFundCode(request)
        End Function
        
        ''' <summary>
        ''' The Implements clause, not the method name, binds this method to the interface member,
        ''' and the name on the wire comes from the contract.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateaaDerCurHedgeRatioCalsavo(ByVal request As UpdateaaDerCurHedgeRatioCalsavoRequest) As UpdateaaDerCurHedgeRatioCalsavoResponse Implements ISDFDerService.UpdateaaDerCurHedgeRatioCalsavo
            Return MyBase.Channel.UpdateaaDerCurHedgeRatioCalsavo(request)
        End Function
        
        ''' <summary>
        ''' If a timeout cuts off the reply, the caller cannot tell from here whether the service
        ''' carried out the delete.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteDataByFundByCurrency(ByVal request As DeleteDataByFundByCurrencyRequest) As DeleteDataByFundByCurrencyResponse Implements ISDFDerService.DeleteDataByFundByCurrency
            Return MyBase.Channel.DeleteDataByFundByCurrency(request)
        End Function
        
        ''' <summary>
        ''' Whatever filters the request carries are applied by the service; this method only
        ''' forwards them.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDataByValDateAndCurrencyPairAndSource(ByVal request As GetDataByValDateAndCurrencyPairAndSourceRequest) As GetDataByValDateAndCurrencyPairAndSourceResponse Implements ISDFDerService.GetDataByValDateAndCurrencyPairAndSource
            Return MyBase.Channel.GetDataByValDateAndCurrencyPairAndSource(request)
        End Function
        
        ''' <summary>
        ''' Returns only after the service replies, because the operation returns a response
        ''' message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateaaDORDAVIOFwdCurveHst(ByVal request As UpdateaaDORDAVIOFwdCurveHstRequest) As UpdateaaDORDAVIOFwdCurveHstResponse Implements ISDFDerService.UpdateaaDORDAVIOFwdCurveHst
            Return MyBase.Channel.UpdateaaDORDAVIOFwdCurveHst(request)
        End Function
        
        ''' <summary>
        ''' Forwarded unchanged, like the other operations.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDerEvtMngtByStockCodeNUnderlying(ByVal request As GetDerEvtMngtByStockCodeNUnderlyingRequest) As GetDerEvtMngtByStockCodeNUnderlyingResponse Implements ISDFDerService.GetDerEvtMngtByStockCodeNUnderlying
            Return MyBase.Channel.GetDerEvtMngtByStockCodeNUnderlying(request)
        End Function
        
        ''' <summary>
        ''' An update that sends its request message and returns the service's reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateDerEventMngtCalsavo(ByVal request As UpdateDerEventMngtCalsavoRequest) As UpdateDerEventMngtCalsavoResponse Implements ISDFDerService.UpdateDerEventMngtCalsavo
            Return MyBase.Channel.UpdateDerEventMngtCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Read operation with the same forwarding pattern.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDerCpnEvtMngtByStockCode(ByVal request As GetDerCpnEvtMngtByStockCodeRequest) As GetDerCpnEvtMngtByStockCodeResponse Implements ISDFDerService.GetDerCpnEvtMngtByStockCode
            Return MyBase.Channel.GetDerCpnEvtMngtByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Update counterpart to GetDerCpnEvtMngtByStockCode, forwarded the same way.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateDerCpnEventMngtCalsavo(ByVal request As UpdateDerCpnEventMngtCalsavoRequest) As UpdateDerCpnEventMngtCalsavoResponse Implements ISDFDerService.UpdateDerCpnEventMngtCalsavo
            Return MyBase.Channel.UpdateDerCpnEventMngtCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Read operation with the same forwarding pattern.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDerUnderlyingByStockCode(ByVal request As GetDerUnderlyingByStockCodeRequest) As GetDerUnderlyingByStockCodeResponse Implements ISDFDerService.GetDerUnderlyingByStockCode
            Return MyBase.Channel.GetDerUnderlyingByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Update counterpart to GetDerUnderlyingByStockCode; it returns when the reply comes back.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateDerUnderlyingCalsavo(ByVal request As UpdateDerUnderlyingCalsavoRequest) As UpdateDerUnderlyingCalsavoResponse Implements ISDFDerService.UpdateDerUnderlyingCalsavo
            Return MyBase.Channel.UpdateDerUnderlyingCalsavo(request)
        End Function
        
    End Class
End Namespace
