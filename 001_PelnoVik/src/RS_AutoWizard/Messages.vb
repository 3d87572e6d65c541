Namespace RS_AutoWizard
    
    ''' <summary>
    ''' Declares the request and reply message contracts for the auto wizard service, one pair per
    ''' operation. IsWrapped puts each body inside an element named by WrapperName in the service
    ''' namespace. Those wrapper names, the member names and the Order values must therefore match
    ''' the service's own contract. Only the two by-ID operations carry data: one ID string goes out
    ''' and one typed table comes back. The other request and reply classes are empty wrappers. The
    ''' client proxy builds a request, sends it over its channel and reads the reply's result field.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAutoWizardByID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAutoWizardByIDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAutoWizardID As String
        
        ''' <summary>
        ''' Leaves v_sAutoWizardID as Nothing; IsNullable makes that value go out as a nil element
        ''' instead of being dropped from the body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One-step form for callers who already hold the ID. The proxy's string overload instead
        ''' uses the parameterless constructor and sets the field afterwards.
        ''' </summary>
        Public Sub New(ByVal v_sAutoWizardID As String)
            MyBase.New
            Me.v_sAutoWizardID = v_sAutoWizardID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAutoWizardByIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAutoWizardByIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAutoWizardByIDResult As dsClAutoWizard._AutoWizardDataTable
        
        ''' <summary>
        ''' A reply built here holds no table, so GetAutoWizardByIDResult reads as Nothing until it
        ''' is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps a given table as the reply's only body member; passing Nothing gives the same
        ''' state as the parameterless form.
        ''' </summary>
        Public Sub New(ByVal GetAutoWizardByIDResult As dsClAutoWizard._AutoWizardDataTable)
            MyBase.New
            Me.GetAutoWizardByIDResult = GetAutoWizardByIDResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAutoWizardTree", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAutoWizardTreeRequest
        
        ''' <summary>
        ''' Has no body members, so only the empty GetAutoWizardTree wrapper travels and the reply
        ''' cannot depend on anything sent in this body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAutoWizardTreeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAutoWizardTreeResponse
        
        ''' <summary>
        ''' The reply class declares no members, so whatever the service puts in its body has no
        ''' field here to land in.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFieldByAutoWizardID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFieldByAutoWizardIDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAutoWizardID As String
        
        ''' <summary>
        ''' Has the same single member as GetAutoWizardByIDRequest but a different wrapper name, so
        ''' the two classes are not interchangeable on the wire.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Accepts any string, including Nothing; there is no check that the ID is present or well
        ''' formed.
        ''' </summary>
        Public Sub New(ByVal v_sAutoWizardID As String)
            MyBase.New
            Me.v_sAutoWizardID = v_sAutoWizardID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFieldByAutoWizardIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFieldByAutoWizardIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFieldByAutoWizardIDResult As dsClAutoWizard._AutoWizardFieldDataTable
        
        ''' <summary>
        ''' The field table starts as Nothing; a real reply can also leave it Nothing because the
        ''' element is nullable.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the returned field table, which is exactly what the proxy's string overload hands
        ''' back to its caller.
        ''' </summary>
        Public Sub New(ByVal GetFieldByAutoWizardIDResult As dsClAutoWizard._AutoWizardFieldDataTable)
            MyBase.New
            Me.GetFieldByAutoWizardIDResult = GetFieldByAutoWizardIDResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFieldByGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFieldByGroupRequest
        
        ''' <summary>
        ''' Empty request wrapper; no value can be sent with it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFieldByGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFieldByGroupResponse
        
        ''' <summary>
        ''' Empty reply wrapper, like the other member-less replies in this file.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGroups", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetGroupsRequest
        
        ''' <summary>
        ''' Empty request; the wrapper name alone tells the service which operation is being called.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGroupsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetGroupsResponse
        
        ''' <summary>
        ''' Empty reply wrapper with no members to read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetOptionByFieldID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetOptionByFieldIDRequest
        
        ''' <summary>
        ''' Empty request wrapper; nothing here carries a value to the service.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetOptionByFieldIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetOptionByFieldIDResponse
        
        ''' <summary>
        ''' Empty reply wrapper, so the proxy's GetOptionByFieldID returns an object that has no
        ''' members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
End Namespace
