Namespace RS_AutoWizard
    
    ''' <summary>
    ''' Acts as the client proxy for the auto wizard service. Each operation hands a request message
    ''' object to the channel that ClientBase holds for this instance and returns the reply message
    ''' object unchanged. The five constructors differ only in where the endpoint comes from: a
    ''' default or named configuration entry, an explicit address, or a binding and address built in
    ''' code. The two by-ID operations also get a string overload that builds the request from one
    ''' ID, dispatches it through the interface member and unwraps the typed table from the reply.
    ''' The other four operations take and return message objects that carry no fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class AutoWizardServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_AutoWizard.IAutoWizardService)
        Implements PelnoVik.RS_AutoWizard.IAutoWizardService
        
        ''' <summary>
        ''' With no name given, ClientBase looks up this contract's endpoint in configuration and
        ''' throws if it finds none or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects one endpoint entry by name, for configurations that list several entries for
        ''' this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The address string replaces the address in the named entry, while the binding and
        ''' behaviours still come from that entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the string form, but an EndpointAddress can also carry an identity and
        ''' headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint wholly in code, so no configuration entry is read.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAutoWizardTree(ByVal request As PelnoVik.RS_AutoWizard.GetAutoWizardTreeRequest) As PelnoVik.RS_AutoWizard.GetAutoWizardTreeResponse Implements PelnoVik.RS_AutoWizard.IAutoWizardService.GetAutoWizardTree
            ' The call is synchronous and blocks until the reply arrives; a fault or transport
            ' error surfaces as an exception instead of a reply.
            Return MyBase.Channel.GetAutoWizardTree(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetGroups(ByVal request As PelnoVik.RS_AutoWizard.GetGroupsRequest) As PelnoVik.RS_AutoWizard.GetGroupsResponse Implements PelnoVik.RS_AutoWizard.IAutoWizardService.GetGroups
            Return MyBase.Channel.GetGroups(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFieldByGroup(ByVal request As PelnoVik.RS_AutoWizard.GetFieldByGroupRequest) As PelnoVik.RS_AutoWizard.GetFieldByGroupResponse Implements PelnoVik.RS_AutoWizard.IAutoWizardService.GetFieldByGroup
            Return MyBase.Channel.GetFieldByGroup(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFieldByAutoWizardID(ByVal request As PelnoVik.RS_AutoWizard.GetFieldByAutoWizardIDRequest) As PelnoVik.RS_AutoWizard.GetFieldByAutoWizardIDResponse Implements PelnoVik.RS_AutoWizard.IAutoWizardService.GetFieldByAutoWizardID
            Return MyBase.Channel.GetFieldByAutoWizardID(request)
        End Function
        
        ''' <summary>
        ''' Wraps the ID in a request, sends it and returns just the reply's table, which is Nothing
        ''' when the reply holds a nil element.
        ''' </summary>
        Public Function GetFieldByAutoWizardID(ByVal v_sAutoWizardID As String) As dsClAutoWizard._AutoWizardFieldDataTable
            Dim inValue As PelnoVik.RS_AutoWizard.GetFieldByAutoWizardIDRequest = New PelnoVik.RS_AutoWizard.GetFieldByAutoWizardIDRequest
            inValue.v_sAutoWizardID = v_sAutoWizardID
            ' The cast makes the call bind to the request-object member instead of back to this
            ' same-named string overload.
            Dim retVal As PelnoVik.RS_AutoWizard.GetFieldByAutoWizardIDResponse = CType(Me,PelnoVik.RS_AutoWizard.IAutoWizardService).GetFieldByAutoWizardID(inValue)
            Return retVal.GetFieldByAutoWizardIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAutoWizardByID(ByVal request As PelnoVik.RS_AutoWizard.GetAutoWizardByIDRequest) As PelnoVik.RS_AutoWizard.GetAutoWizardByIDResponse Implements PelnoVik.RS_AutoWizard.IAutoWizardService.GetAutoWizardByID
            Return MyBase.Channel.GetAutoWizardByID(request)
        End Function
        
        ''' <summary>
        ''' Example: passing "7" sends a request whose v_sAutoWizardID is "7" and returns
        ''' GetAutoWizardByIDResult from the reply, or Nothing if that element came back nil.
        ''' </summary>
        Public Function GetAutoWizardByID(ByVal v_sAutoWizardID As String) As dsClAutoWizard._AutoWizardDataTable
            Dim inValue As PelnoVik.RS_AutoWizard.GetAutoWizardByIDRequest = New PelnoVik.RS_AutoWizard.GetAutoWizardByIDRequest
            inValue.v_sAutoWizardID = v_sAutoWizardID
            Dim retVal As PelnoVik.RS_AutoWizard.GetAutoWizardByIDResponse = CType(Me,PelnoVik.RS_AutoWizard.IAutoWizardService).GetAutoWizardByID(inValue)
            Return retVal.GetAutoWizardByIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetOptionByFieldID(ByVal request As PelnoVik.RS_AutoWizard.GetOptionByFieldIDRequest) As PelnoVik.RS_AutoWizard.GetOptionByFieldIDResponse Implements PelnoVik.RS_AutoWizard.IAutoWizardService.GetOptionByFieldID
            Return MyBase.Channel.GetOptionByFieldID(request)
        End Function
        
    End Class
End Namespace
