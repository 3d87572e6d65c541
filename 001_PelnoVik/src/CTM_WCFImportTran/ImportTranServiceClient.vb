Namespace CTM_WCFImportTran
    
    ''' <summary>
    ''' Proxy for IImportTranService. ClientBase supplies the channel, and each operation passes its
    ''' request object to that channel unchanged. Faults and communication errors therefore reach
    ''' the caller as exceptions. DebuggerStepThrough makes the debugger step over these members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ImportTranServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.CTM_WCFImportTran.IImportTranService)
        Implements PelnoVik.CTM_WCFImportTran.IImportTranService
        
        ''' <summary>
        ''' Takes the endpoint from configuration. ClientBase throws when the configuration holds no
        ''' endpoint for this contract, or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name must match the name attribute of an endpoint element in the configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The string is turned into an EndpointAddress that replaces the configured address.
        ''' Binding and behaviours still come from the named endpoint.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Binding and address come from code, so no endpoint settings are read from the
        ''' configuration file.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Request-level form of the import call. EditorBrowsable Advanced hides it from
        ''' IntelliSense by default. The request goes out as the wrapped message that
        ''' ImportTranFromFileRequest defines.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ImportTranFromFile(ByVal request As PelnoVik.CTM_WCFImportTran.ImportTranFromFileRequest) As PelnoVik.CTM_WCFImportTran.ImportTranFromFileResponse Implements PelnoVik.CTM_WCFImportTran.IImportTranService.ImportTranFromFile
            Return MyBase.Channel.ImportTranFromFile(request)
        End Function
        
        ''' <summary>
        ''' Returns whatever the channel deserializes into
        ''' GetTranCountByBrokerClientTradeDateCycleResponse. No value is unpacked here, so callers
        ''' read the response object themselves.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTranCountByBrokerClientTradeDateCycle(ByVal request As PelnoVik.CTM_WCFImportTran.GetTranCountByBrokerClientTradeDateCycleRequest) As PelnoVik.CTM_WCFImportTran.GetTranCountByBrokerClientTradeDateCycleResponse Implements PelnoVik.CTM_WCFImportTran.IImportTranService.GetTranCountByBrokerClientTradeDateCycle
            Return MyBase.Channel.GetTranCountByBrokerClientTradeDateCycle(request)
        End Function
        
        ''' <summary>
        ''' Same pass-through as the two calls above. The request and reply wrappers are the
        ''' transaction-fetch message types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTransactionByBrokerClientTradeDateCycle(ByVal request As PelnoVik.CTM_WCFImportTran.GetTransactionByBrokerClientTradeDateCycleRequest) As PelnoVik.CTM_WCFImportTran.GetTransactionByBrokerClientTradeDateCycleResponse Implements PelnoVik.CTM_WCFImportTran.IImportTranService.GetTransactionByBrokerClientTradeDateCycle
            Return MyBase.Channel.GetTransactionByBrokerClientTradeDateCycle(request)
        End Function
        
    End Class
End Namespace
