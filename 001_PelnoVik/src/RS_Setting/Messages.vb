Namespace RS_Setting
    
    ''' <summary>
    ''' Request message for the AddSODEODExcp operation. Because IsWrapped is true, the message body
    ''' is one element named AddSODEODExcp in the wrapper namespace. This class declares no body
    ''' members, so that element goes out with no children.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddSODEODExcp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddSODEODExcpRequest
        
        ''' <summary>
        ''' Parameterless constructor used when a message is read back into an object. It only runs
        ''' Object's constructor because there are no fields to set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for AddSODEODExcp, wrapped in an element named AddSODEODExcpResponse. With no
    ''' body members, the reply carries no data values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddSODEODExcpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddSODEODExcpResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for DecryptString. It declares no body members, so the DecryptString wrapper
    ''' element is sent empty. This differs from EncryptStringRequest below, which carries two
    ''' strings.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DecryptString", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DecryptStringRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for DecryptString with no body members, so no result value is read from the
    ''' DecryptStringResponse element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DecryptStringResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DecryptStringResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for EncryptString, carrying two string body members in a fixed order inside
    ''' the EncryptString wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EncryptString", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EncryptStringRequest
        
        ''' <summary>
        ''' Input text, sent as the first child element because Order is 0. IsNullable true means
        ''' Nothing is written as an element marked nil instead of being left out. The element name
        ''' is the field name, since no explicit name is given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sString As String
        
        ''' <summary>
        ''' Key string, sent second because Order is 1. Renaming this field or changing its Order
        ''' changes the element the receiving side must match, so both sides have to agree on it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sKey As String
        
        ''' <summary>
        ''' Leaves v_sString and v_sKey as Nothing. With IsNullable set, both then go out as nil
        ''' elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor that fills both body members. The parameters share the fields'
        ''' names, so the Me. prefix is what directs each assignment to the field rather than back
        ''' to the parameter.
        ''' </summary>
        Public Sub New(ByVal v_sString As String, ByVal v_sKey As String)
            MyBase.New
            Me.v_sString = v_sString
            Me.v_sKey = v_sKey
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for EncryptString. It holds a single string result inside the
    ''' EncryptStringResponse wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EncryptStringResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EncryptStringResponse
        
        ''' <summary>
        ''' The returned text, the only child element (Order 0). A Nothing result arrives as a nil
        ''' element, so callers should expect Nothing as a possible value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public EncryptStringResult As String
        
        ''' <summary>
        ''' Leaves EncryptStringResult as Nothing until it is assigned or filled during
        ''' deserialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a reply with the result already set. Me. again separates the field from the
        ''' same-named parameter.
        ''' </summary>
        Public Sub New(ByVal EncryptStringResult As String)
            MyBase.New
            Me.EncryptStringResult = EncryptStringResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetCycle. It has no body members, so the GetCycle wrapper element is the whole
    ''' body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCycle", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCycleRequest
        
        ''' <summary>
        ''' Only constructs the object; there is nothing to initialize.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetCycle. No body members are declared, so no cycle value is carried in the
    ''' GetCycleResponse element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCycleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCycleResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetRSTPasswordByName. Despite the name, it declares no body members, so no name
    ''' element is placed inside the wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRSTPasswordByName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetRSTPasswordByNameRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetRSTPasswordByName, with no body members declared.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRSTPasswordByNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetRSTPasswordByNameResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetSODEODExcpByDateType. It has no body members, so neither a date nor a type
    ''' element is sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSODEODExcpByDateType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSODEODExcpByDateTypeRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetSODEODExcpByDateType, an empty wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSODEODExcpByDateTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSODEODExcpByDateTypeResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetSetting, sent as an empty GetSetting wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSettingRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetSetting with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSettingResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetSettingBySettingName. It carries one string that selects the setting.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSettingBySettingName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSettingBySettingNameRequest
        
        ''' <summary>
        ''' Setting name, the single body element (Order 0). Nothing is sent as a nil element
        ''' instead of being omitted, so the receiver sees the element either way.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettingName As String
        
        ''' <summary>
        ''' Leaves v_sSettingName as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the setting name in one step. Me. targets the field that shares the parameter's
        ''' name.
        ''' </summary>
        Public Sub New(ByVal v_sSettingName As String)
            MyBase.New
            Me.v_sSettingName = v_sSettingName
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetSettingBySettingName. It carries a dsClSetting._SettingDataTable as its only
    ''' body element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSettingBySettingNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSettingBySettingNameResponse
        
        ''' <summary>
        ''' The returned table object, sent as one element at Order 0. A Nothing table is written as
        ''' nil, so callers must handle Nothing as well as an empty table.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSettingBySettingNameResult As dsClSetting._SettingDataTable
        
        ''' <summary>
        ''' Leaves the result table as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the reply around an existing table instance, storing the reference that was
        ''' passed.
        ''' </summary>
        Public Sub New(ByVal GetSettingBySettingNameResult As dsClSetting._SettingDataTable)
            MyBase.New
            Me.GetSettingBySettingNameResult = GetSettingBySettingNameResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetSettingByType. No body members are declared, so the type value is not part of
    ''' this message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSettingByType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSettingByTypeRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetSettingByType, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSettingByTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSettingByTypeResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetSettingForEmail, sent as an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSettingForEmail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSettingForEmailRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetSettingForEmail, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSettingForEmailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSettingForEmailResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetSettingOption, sent as an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSettingOption", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSettingOptionRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetSettingOption, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSettingOptionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSettingOptionResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetUserItemPermission. It carries a user ID and an item name, in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserItemPermission", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUserItemPermissionRequest
        
        ''' <summary>
        ''' User identifier, the first child element (Order 0). It is nillable, so Nothing still
        ''' produces an element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUserID As String
        
        ''' <summary>
        ''' Item name, the second child element (Order 1). The constructor below takes its arguments
        ''' in the same order as these Order values.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sItemName As String
        
        ''' <summary>
        ''' Leaves both identifiers as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills user ID then item name. Swapping the arguments would send each value in the
        ''' other's element, because both are plain strings and the compiler cannot catch the
        ''' mistake.
        ''' </summary>
        Public Sub New(ByVal v_sUserID As String, ByVal v_sItemName As String)
            MyBase.New
            Me.v_sUserID = v_sUserID
            Me.v_sItemName = v_sItemName
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetUserItemPermission. It carries one Boolean answer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserItemPermissionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUserItemPermissionResponse
        
        ''' <summary>
        ''' Permission result. Boolean is a value type and has no IsNullable setting, so the element
        ''' is always present and can never be nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetUserItemPermissionResult As Boolean
        
        ''' <summary>
        ''' Leaves the result at Boolean's default, False. A reply built this way and never assigned
        ''' reports no permission.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the reply with an explicit True or False result.
        ''' </summary>
        Public Sub New(ByVal GetUserItemPermissionResult As Boolean)
            MyBase.New
            Me.GetUserItemPermissionResult = GetUserItemPermissionResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Get_SettingCategoryByType, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_SettingCategoryByType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_SettingCategoryByTypeRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Get_SettingCategoryByType, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_SettingCategoryByTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_SettingCategoryByTypeResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Get_UserByUserID. Although the name mentions a user ID, no body member is
    ''' declared, so the wrapper element is empty.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserByUserID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserByUserIDRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Get_UserByUserID, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserByUserIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserByUserIDResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Get_UserList, sent as an empty wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserListRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Get_UserList, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserListResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Get_UserPasswordHstByUserID. It carries the user identifier whose history table
    ''' is returned in the paired reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserPasswordHstByUserID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserPasswordHstByUserIDRequest
        
        ''' <summary>
        ''' User identifier, the only child element. Nothing is sent as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUserID As String
        
        ''' <summary>
        ''' Leaves v_sUserID as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the user identifier; Me. distinguishes the field from the same-named parameter.
        ''' </summary>
        Public Sub New(ByVal v_sUserID As String)
            MyBase.New
            Me.v_sUserID = v_sUserID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Get_UserPasswordHstByUserID. It carries a dsClSecurity._UserPasswordHstDataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserPasswordHstByUserIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserPasswordHstByUserIDResponse
        
        ''' <summary>
        ''' The history table, sent as the single body element. It may arrive as Nothing because the
        ''' element is nillable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_UserPasswordHstByUserIDResult As dsClSecurity._UserPasswordHstDataTable
        
        ''' <summary>
        ''' Leaves the result table as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps a given history table as the reply body.
        ''' </summary>
        Public Sub New(ByVal Get_UserPasswordHstByUserIDResult As dsClSecurity._UserPasswordHstDataTable)
            MyBase.New
            Me.Get_UserPasswordHstByUserIDResult = Get_UserPasswordHstByUserIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Get_UserPasswordHstByUserIDAll. It declares no body members, unlike the ByUserID
    ''' request above, so no identifier is sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserPasswordHstByUserIDAll", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserPasswordHstByUserIDAllRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Get_UserPasswordHstByUserIDAll, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserPasswordHstByUserIDAllResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserPasswordHstByUserIDAllResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Get_UserPermission, sent as an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserPermission", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserPermissionRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Get_UserPermission, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserPermissionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserPermissionResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Get_UserRestrictedPassword. It takes no parameters, so the wrapper element is
    ''' empty.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserRestrictedPassword", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserRestrictedPasswordRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Get_UserRestrictedPassword. Unlike its request, it carries a
    ''' dsClSecurity._UserRestrictedPasswordDataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserRestrictedPasswordResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserRestrictedPasswordResponse
        
        ''' <summary>
        ''' The returned table, the single body element. Nothing arrives as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_UserRestrictedPasswordResult As dsClSecurity._UserRestrictedPasswordDataTable
        
        ''' <summary>
        ''' Leaves the result table as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the reply from an existing table reference.
        ''' </summary>
        Public Sub New(ByVal Get_UserRestrictedPasswordResult As dsClSecurity._UserRestrictedPasswordDataTable)
            MyBase.New
            Me.Get_UserRestrictedPasswordResult = Get_UserRestrictedPasswordResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Get_UserRoleByRoleID, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserRoleByRoleID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserRoleByRoleIDRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Get_UserRoleByRoleID, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserRoleByRoleIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserRoleByRoleIDResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Get_UserRoleList, sent as an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserRoleList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserRoleListRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Get_UserRoleList, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserRoleListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserRoleListResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Get_UserSessions, sent as an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserSessions", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserSessionsRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Get_UserSessions, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserSessionsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserSessionsResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Get_User_AUthenticationLogByDateRange. It has no body members, so no range
    ''' values are carried. The mixed-case "AUthentication" in the wrapper name must be matched
    ''' exactly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_AUthenticationLogByDateRange", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_AUthenticationLogByDateRangeRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Get_User_AUthenticationLogByDateRange, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_AUthenticationLogByDateRangeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_AUthenticationLogByDateRangeResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Get_User_AUthenticationLogByU_ID_DateRange, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_AUthenticationLogByU_ID_DateRange", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_AUthenticationLogByU_ID_DateRangeRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Get_User_AUthenticationLogByU_ID_DateRange, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_AUthenticationLogByU_ID_DateRangeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_AUthenticationLogByU_ID_DateRangeResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Get_User_AuthenticationLogByU_ID_Event_Type. Here the wrapper name uses
    ''' "Authentication" in normal case, unlike the two operations above, and element names are
    ''' case-sensitive.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_AuthenticationLogByU_ID_Event_Type", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_AuthenticationLogByU_ID_Event_TypeRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Get_User_AuthenticationLogByU_ID_Event_Type, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_AuthenticationLogByU_ID_Event_TypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_AuthenticationLogByU_ID_Event_TypeResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Get_User_DashBoardByID_Item, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_DashBoardByID_Item", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_DashBoardByID_ItemRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Get_User_DashBoardByID_Item, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_DashBoardByID_ItemResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_DashBoardByID_ItemResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Get_User_DashBoardByID_Type, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_DashBoardByID_Type", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_DashBoardByID_TypeRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Get_User_DashBoardByID_Type, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_DashBoardByID_TypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_DashBoardByID_TypeResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Get_User_RolePermissionByItemID, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_RolePermissionByItemID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_RolePermissionByItemIDRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Get_User_RolePermissionByItemID, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_RolePermissionByItemIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_RolePermissionByItemIDResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Get_User_RolePermissionByRoleID, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_RolePermissionByRoleID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_RolePermissionByRoleIDRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Get_User_RolePermissionByRoleID, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_RolePermissionByRoleIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_RolePermissionByRoleIDResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Get_User_UserFundGrp, sent as an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_UserFundGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_UserFundGrpRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Get_User_UserFundGrp, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_UserFundGrpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_UserFundGrpResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Get_User_UserFundGrpByID, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_UserFundGrpByID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_UserFundGrpByIDRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Get_User_UserFundGrpByID, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_UserFundGrpByIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_UserFundGrpByIDResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Get_User_UserFundGrpByID_FundGrp, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_UserFundGrpByID_FundGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_UserFundGrpByID_FundGrpRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Get_User_UserFundGrpByID_FundGrp, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_UserFundGrpByID_FundGrpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_UserFundGrpByID_FundGrpResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Get_User_UserRoleByRoleID, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_UserRoleByRoleID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_UserRoleByRoleIDRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Get_User_UserRoleByRoleID, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_UserRoleByRoleIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_UserRoleByRoleIDResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Get_User_UserRoleByUserID. It carries one user identifier.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_UserRoleByUserID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_UserRoleByUserIDRequest
        
        ''' <summary>
        ''' User identifier, sent as the only child element. It is nillable, so Nothing still yields
        ''' an element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUserID As String
        
        ''' <summary>
        ''' Leaves v_sUserID as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the identifier in one step.
        ''' </summary>
        Public Sub New(ByVal v_sUserID As String)
            MyBase.New
            Me.v_sUserID = v_sUserID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Get_User_UserRoleByUserID. It carries a dsClSecurity._User_UserRoleDataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_UserRoleByUserIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_UserRoleByUserIDResponse
        
        ''' <summary>
        ''' The role table for the requested user, sent as a single nillable element. It may be
        ''' Nothing on arrival.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_User_UserRoleByUserIDResult As dsClSecurity._User_UserRoleDataTable
        
        ''' <summary>
        ''' Leaves the result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps an existing table as the reply.
        ''' </summary>
        Public Sub New(ByVal Get_User_UserRoleByUserIDResult As dsClSecurity._User_UserRoleDataTable)
            MyBase.New
            Me.Get_User_UserRoleByUserIDResult = Get_User_UserRoleByUserIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetaaDORDAVIOAuditLogByDateRange. It carries a start date and an end date.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOAuditLogByDateRange", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetaaDORDAVIOAuditLogByDateRangeRequest
        
        ''' <summary>
        ''' Start of the range, at Order 0. Date is a value type with no IsNullable setting, so the
        ''' element is always sent. If it is never set, it holds Date's default, the first moment of
        ''' year 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtStartDate As Date
        
        ''' <summary>
        ''' End of the range, at Order 1. Nothing here checks that it is on or after v_dtStartDate,
        ''' so an inverted range reaches the receiver unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtEndDate As Date
        
        ''' <summary>
        ''' Leaves both dates at the default minimum Date value, which is still serialized.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets start then end, matching their Order values.
        ''' </summary>
        Public Sub New(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date)
            MyBase.New
            Me.v_dtStartDate = v_dtStartDate
            Me.v_dtEndDate = v_dtEndDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetaaDORDAVIOAuditLogByDateRange. It carries a
    ''' dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOAuditLogByDateRangeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetaaDORDAVIOAuditLogByDateRangeResponse
        
        ''' <summary>
        ''' The audit-log table for the requested range. It is nillable, so it may arrive as
        ''' Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaDORDAVIOAuditLogByDateRangeResult As dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable
        
        ''' <summary>
        ''' Leaves the result table as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the reply from an existing table reference.
        ''' </summary>
        Public Sub New(ByVal GetaaDORDAVIOAuditLogByDateRangeResult As dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable)
            MyBase.New
            Me.GetaaDORDAVIOAuditLogByDateRangeResult = GetaaDORDAVIOAuditLogByDateRangeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetaaDORDAVIOAuditLogByDateRangeTable. It adds a table-name string after the two
    ''' dates.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOAuditLogByDateRangeTable", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetaaDORDAVIOAuditLogByDateRangeTableRequest
        
        ''' <summary>
        ''' Range start, at Order 0. It is always serialized because Date cannot be nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtStartDate As Date
        
        ''' <summary>
        ''' Range end, at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtEndDate As Date
        
        ''' <summary>
        ''' Table name, third in the body (Order 2). Unlike the dates, it can be Nothing, which is
        ''' sent as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTableName As String
        
        ''' <summary>
        ''' Leaves the dates at the minimum Date and the table name as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills all three members in body order: start, end, table name.
        ''' </summary>
        Public Sub New(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sTableName As String)
            MyBase.New
            Me.v_dtStartDate = v_dtStartDate
            Me.v_dtEndDate = v_dtEndDate
            Me.v_sTableName = v_sTableName
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetaaDORDAVIOAuditLogByDateRangeTable, carrying the same audit-log table type as
    ''' the plain range query.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOAuditLogByDateRangeTableResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetaaDORDAVIOAuditLogByDateRangeTableResponse
        
        ''' <summary>
        ''' Result table, sent as a single nillable element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaDORDAVIOAuditLogByDateRangeTableResult As dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable
        
        ''' <summary>
        ''' Leaves the result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps an existing audit-log table as the reply.
        ''' </summary>
        Public Sub New(ByVal GetaaDORDAVIOAuditLogByDateRangeTableResult As dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable)
            MyBase.New
            Me.GetaaDORDAVIOAuditLogByDateRangeTableResult = GetaaDORDAVIOAuditLogByDateRangeTableResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetaaDORDAVIOAuditLogByDateRangeUser. It has two dates followed by a user
    ''' identifier.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOAuditLogByDateRangeUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetaaDORDAVIOAuditLogByDateRangeUserRequest
        
        ''' <summary>
        ''' Range start, at Order 0. It is always present on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtStartDate As Date
        
        ''' <summary>
        ''' Range end, at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtEndDate As Date
        
        ''' <summary>
        ''' User identifier, at Order 2. It is nillable, unlike the two dates.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUserID As String
        
        ''' <summary>
        ''' Leaves the dates at the minimum Date and the user as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills start, end and user in the same order as their Order values.
        ''' </summary>
        Public Sub New(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sUserID As String)
            MyBase.New
            Me.v_dtStartDate = v_dtStartDate
            Me.v_dtEndDate = v_dtEndDate
            Me.v_sUserID = v_sUserID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetaaDORDAVIOAuditLogByDateRangeUser, carrying an aaDORDAVIOAuditLogDataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOAuditLogByDateRangeUserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetaaDORDAVIOAuditLogByDateRangeUserResponse
        
        ''' <summary>
        ''' Result table, sent as a single nillable element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaDORDAVIOAuditLogByDateRangeUserResult As dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable
        
        ''' <summary>
        ''' Leaves the result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps an existing table as the reply.
        ''' </summary>
        Public Sub New(ByVal GetaaDORDAVIOAuditLogByDateRangeUserResult As dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable)
            MyBase.New
            Me.GetaaDORDAVIOAuditLogByDateRangeUserResult = GetaaDORDAVIOAuditLogByDateRangeUserResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetaaDORDAVIOAuditLogByDateRangeUserTable, the widest of the audit-log requests.
    ''' Its four body members are start, end, user and table name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOAuditLogByDateRangeUserTable", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetaaDORDAVIOAuditLogByDateRangeUserTableRequest
        
        ''' <summary>
        ''' Range start, at Order 0. It cannot be nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtStartDate As Date
        
        ''' <summary>
        ''' Range end, at Order 1. It cannot be nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtEndDate As Date
        
        ''' <summary>
        ''' User identifier, at Order 2. It is nillable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUserID As String
        
        ''' <summary>
        ''' Table name, at Order 3, the last element in the wrapper. It is nillable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTableName As String
        
        ''' <summary>
        ''' Leaves both dates at the minimum Date and both strings as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the four values in body order. The two string parameters sit next to each other,
        ''' so passing them swapped would put the user in the table-name element without any
        ''' compile-time error.
        ''' </summary>
        Public Sub New(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sUserID As String, ByVal v_sTableName As String)
            MyBase.New
            Me.v_dtStartDate = v_dtStartDate
            Me.v_dtEndDate = v_dtEndDate
            Me.v_sUserID = v_sUserID
            Me.v_sTableName = v_sTableName
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetaaDORDAVIOAuditLogByDateRangeUserTable, carrying an
    ''' aaDORDAVIOAuditLogDataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOAuditLogByDateRangeUserTableResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetaaDORDAVIOAuditLogByDateRangeUserTableResponse
        
        ''' <summary>
        ''' Result table, sent as a single nillable element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaDORDAVIOAuditLogByDateRangeUserTableResult As dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable
        
        ''' <summary>
        ''' Leaves the result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps an existing table as the reply.
        ''' </summary>
        Public Sub New(ByVal GetaaDORDAVIOAuditLogByDateRangeUserTableResult As dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable)
            MyBase.New
            Me.GetaaDORDAVIOAuditLogByDateRangeUserTableResult = GetaaDORDAVIOAuditLogByDateRangeUserTableResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for RemoveUserSession. It declares no body members, so no session or user identifier
    ''' travels in this message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoveUserSession", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RemoveUserSessionRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for RemoveUserSession, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoveUserSessionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RemoveUserSessionResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for UpdateAgencyEOMGloablData. The misspelled "Gloabl" is part of the wrapper name
    ''' and has to match the receiving side exactly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAgencyEOMGloablData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateAgencyEOMGloablDataRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for UpdateAgencyEOMGloablData, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAgencyEOMGloablDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateAgencyEOMGloablDataResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for UpdateCycle, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCycle", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateCycleRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for UpdateCycle, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCycleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateCycleResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for UpdateCycleSequence, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCycleSequence", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateCycleSequenceRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for UpdateCycleSequence, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCycleSequenceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateCycleSequenceResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for UpdateSODEOD, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSODEOD", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateSODEODRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for UpdateSODEOD, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSODEODResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateSODEODResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for UpdateSetting, sent as an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateSettingRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for UpdateSetting, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateSettingResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for UpdateSettingByType, sent as an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSettingByType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateSettingByTypeRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for UpdateSettingByType, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSettingByTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateSettingByTypeResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Update_User, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_User", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_UserRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Update_User, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_UserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_UserResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Update_UserAuthenticationLog. It sends a whole
    ''' dsClSecurity._UserAuthenticationLogDataTable to the service, the only table-carrying request
    ''' in this file.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_UserAuthenticationLog", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_UserAuthenticationLogRequest
        
        ''' <summary>
        ''' The log table being submitted, as a single nillable element. Sending Nothing produces a
        ''' nil element rather than an empty table.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_dtUserAuthenticationLog As dsClSecurity._UserAuthenticationLogDataTable
        
        ''' <summary>
        ''' Leaves the table as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the request around a caller-supplied table, storing that reference.
        ''' </summary>
        Public Sub New(ByVal v_dtUserAuthenticationLog As dsClSecurity._UserAuthenticationLogDataTable)
            MyBase.New
            Me.v_dtUserAuthenticationLog = v_dtUserAuthenticationLog
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Update_UserAuthenticationLog. It has no body members, so no count or status comes
    ''' back in the message body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_UserAuthenticationLogResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_UserAuthenticationLogResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Update_UserPasswordHst, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_UserPasswordHst", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_UserPasswordHstRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Update_UserPasswordHst, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_UserPasswordHstResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_UserPasswordHstResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Update_UserRestrictedPassword, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_UserRestrictedPassword", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_UserRestrictedPasswordRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Update_UserRestrictedPassword, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_UserRestrictedPasswordResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_UserRestrictedPasswordResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Update_UserRole, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_UserRole", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_UserRoleRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Update_UserRole, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_UserRoleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_UserRoleResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Update_User_DashBoard, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_User_DashBoard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_User_DashBoardRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Update_User_DashBoard, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_User_DashBoardResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_User_DashBoardResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Update_User_RolePermission, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_User_RolePermission", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_User_RolePermissionRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Update_User_RolePermission, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_User_RolePermissionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_User_RolePermissionResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Update_User_UserFundGrp, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_User_UserFundGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_User_UserFundGrpRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Update_User_UserFundGrp, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_User_UserFundGrpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_User_UserFundGrpResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Update_User_UserRole, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_User_UserRole", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_User_UserRoleRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Update_User_UserRole, with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_User_UserRoleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_User_UserRoleResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Data contract named ServiceFault that carries a message text and a stack-trace text.
    ''' Serializable also lets Serializable-based formatters handle it. IExtensibleDataObject keeps
    ''' incoming elements that have no matching member, so they are written out again if the object
    ''' is re-serialized. INotifyPropertyChanged lets bound code react when either text changes.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class ServiceFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Storage for unmatched incoming data. NonSerialized keeps it out of Serializable-based
        ''' formatting; the data contract serializer reaches it through ExtensionData instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Backing field for MessageText. OptionalField lets a serialized stream that lacks this
        ''' field still load, in which case the field stays Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MessageTextField As String
        
        ''' <summary>
        ''' Backing field for StackTraceText, optional in the same way, so a missing value loads as
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StackTraceTextField As String
        
        ''' <summary>
        ''' Exposes the extension data to the data contract serializer. Browsable false hides it
        ''' from property grids. Its setter raises no change notification, unlike the two text
        ''' properties.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Fault message, serialized under the element name MessageText because the DataMember
        ''' gives no other name. Renaming the property changes that element name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MessageText() As String
            Get
                Return Me.MessageTextField
            End Get
            Set
                ' The comparison is by reference, not by content. Assigning the same string
                ' instance again, or Nothing when the field is already Nothing, does nothing. A
                ' separately built string with identical characters still replaces the field and
                ' raises the event.
                If (Object.ReferenceEquals(Me.MessageTextField, value) <> true) Then
                    Me.MessageTextField = value
                    ' Raised after the assignment, so a handler reading MessageText sees the new
                    ' value.
                    Me.RaisePropertyChanged("MessageText")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Stack-trace text, serialized as the StackTraceText element and following the same
        ''' reference-comparison rule as MessageText.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StackTraceText() As String
            Get
                Return Me.StackTraceTextField
            End Get
            Set
                ' For example, setting StackTraceText to a variable s and then to s again raises
                ' PropertyChanged once, not twice.
                If (Object.ReferenceEquals(Me.StackTraceTextField, value) <> true) Then
                    Me.StackTraceTextField = value
                    ' The string passed must match the property name exactly, or listeners bound
                    ' to StackTraceText are never told it changed.
                    Me.RaisePropertyChanged("StackTraceText")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Change event required by INotifyPropertyChanged. It is raised only from
        ''' RaisePropertyChanged, which the two text setters call.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can raise the event too. RaiseEvent in Visual Basic does
        ''' nothing when no handler is attached, so no null check is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each call creates a new PropertyChangedEventArgs carrying the given name, with this
            ' object as the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
