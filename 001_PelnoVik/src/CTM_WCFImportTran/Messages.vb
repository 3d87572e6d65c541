Namespace CTM_WCFImportTran
    
    ''' <summary>
    ''' Message contract for the count request. IsWrapped puts the body inside an element named by
    ''' WrapperName in WrapperNamespace, and both names must match what the service expects, so
    ''' renaming either breaks the call. No body members are declared, so the wrapper goes out with
    ''' no child elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTranCountByBrokerClientTradeDateCycle", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTranCountByBrokerClientTradeDateCycleRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for the count call. With no body members declared here, no element inside the
    ''' wrapper is mapped to anything on this class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTranCountByBrokerClientTradeDateCycleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTranCountByBrokerClientTradeDateCycleResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for fetching transactions. As with the other wrappers, WrapperName equals
    ''' the operation name, and the matching reply name adds Response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransactionByBrokerClientTradeDateCycle", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTransactionByBrokerClientTradeDateCycleRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for the transaction fetch. It exposes no fields, so this class tells callers
    ''' only that the call returned without a fault.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransactionByBrokerClientTradeDateCycleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTransactionByBrokerClientTradeDateCycleResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for the file import. EditorBrowsable Advanced keeps these message types out
    ''' of the default IntelliSense lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportTranFromFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportTranFromFileRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for the import. A fault from the service is thrown by the proxy rather than
    ''' carried in this object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportTranFromFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportTranFromFileResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
End Namespace
