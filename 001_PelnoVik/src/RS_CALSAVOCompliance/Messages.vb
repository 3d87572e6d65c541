Option Strict Off
Option Explicit On

Namespace RS_CALSAVOCompliance
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckDealerLimitByUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CheckDealerLimitByUserRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUser As String
        
        ''' <summary>
        ''' The parameterless constructor leaves v_sUser as Nothing, so a request built this way and
        ''' sent unchanged asks about no user. Because the field carries IsNullable, that Nothing is
        ''' written as an explicit nil element inside the CheckDealerLimitByUser wrapper instead of
        ''' being left out.
        ''' </summary>
        Public Sub New()
            ' MyBase.New only runs the Object constructor, so every body member keeps its type
            ' default until a caller assigns it.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the only body member in one step. The user string is stored exactly as passed: it
        ''' is not trimmed, checked or changed in case.
        ''' </summary>
        Public Sub New(ByVal v_sUser As String)
            MyBase.New
            ' The Me qualifier is required because the parameter has the same name as the field.
            ' Without it, the parameter would be assigned to itself and the field would stay
            ' Nothing.
            Me.v_sUser = v_sUser
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckDealerLimitByUserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CheckDealerLimitByUserResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CheckDealerLimitByUserResult As Boolean
        
        ''' <summary>
        ''' A response created empty reads False, because Boolean defaults to False. Code holding
        ''' such an object cannot tell a real False answer from a result that was never set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps the Boolean answer of CheckDealerLimitByUser. Unlike the string members in this
        ''' file, it has no IsNullable flag, because a Boolean can never be Nothing.
        ''' </summary>
        Public Sub New(ByVal CheckDealerLimitByUserResult As Boolean)
            MyBase.New
            ' Copies the Boolean by value. Changing the caller's variable afterwards does not
            ' touch the response.
            Me.CheckDealerLimitByUserResult = CheckDealerLimitByUserResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteAMLTransactionCodeMappingByExtCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteAMLTransactionCodeMappingByExtCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExtCode As String
        
        ''' <summary>
        ''' The delete request has one string body member, v_sExtCode. If the object is built empty,
        ''' that member is Nothing and goes out as nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the ext code to delete by. The value is passed through unchanged, so any matching
        ''' on case or surrounding spaces happens wherever the message is handled, not here.
        ''' </summary>
        Public Sub New(ByVal v_sExtCode As String)
            MyBase.New
            Me.v_sExtCode = v_sExtCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteAMLTransactionCodeMappingByExtCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteAMLTransactionCodeMappingByExtCodeResponse
        
        ''' <summary>
        ''' The delete response declares no body members, so its body is just the empty wrapper
        ''' element. The only thing a caller learns is that a reply arrived.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="FoAAAAApprovalTrnReverseByEventTrxID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class FoAAAAApprovalTrnReverseByEventTrxIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTranID As String
        
        ''' <summary>
        ''' The reverse request for FoAAAAApprovalTrn carries a single member named v_sTranID, which
        ''' is the value the reversal is keyed on.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets v_sTranID in one call. Nothing is accepted and is sent as a nil element.
        ''' </summary>
        Public Sub New(ByVal v_sTranID As String)
            MyBase.New
            Me.v_sTranID = v_sTranID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="FoAAAAApprovalTrnReverseByEventTrxIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class FoAAAAApprovalTrnReverseByEventTrxIDResponse
        
        ''' <summary>
        ''' The reversal answers with an empty body. The caller gets no count of rows affected and
        ''' no status value back.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLAttributeByAttributeCodeNAttribute", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLAttributeByAttributeCodeNAttributeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAttributeCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAttribute As String
        
        ''' <summary>
        ''' This request has two string body members. Order 0 is v_sAttributeCode and Order 1 is
        ''' v_sAttribute, which is the sequence in which they are written inside the wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order matches the Order values: attribute code first, then attribute. Both
        ''' are String, so swapping them at a call site compiles cleanly and sends each value under
        ''' the other element name.
        ''' </summary>
        Public Sub New(ByVal v_sAttributeCode As String, ByVal v_sAttribute As String)
            MyBase.New
            ' Me is needed on both assignments because each parameter shadows the field of the
            ' same name.
            Me.v_sAttributeCode = v_sAttributeCode
            Me.v_sAttribute = v_sAttribute
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLAttributeByAttributeCodeNAttributeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLAttributeByAttributeCodeNAttributeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAMLAttributeByAttributeCodeNAttributeResult As dsCALSAVOCompliance.AML_AttributeCalsavoDataTable
        
        ''' <summary>
        ''' The result is a typed table from dsCALSAVOCompliance, not from DsProRskMo. On a response
        ''' built empty it is Nothing, and IsNullable lets that travel as nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference itself, not a copy. Rows added to or changed in that table
        ''' after this call are visible through the field.
        ''' </summary>
        Public Sub New(ByVal GetAMLAttributeByAttributeCodeNAttributeResult As dsCALSAVOCompliance.AML_AttributeCalsavoDataTable)
            MyBase.New
            Me.GetAMLAttributeByAttributeCodeNAttributeResult = GetAMLAttributeByAttributeCodeNAttributeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLAttributeByAttributeCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLAttributeByAttributeCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAttributeCode As String
        
        ''' <summary>
        ''' The lookup by attribute code alone. It is the single-key form of the request above, with
        ''' just the Order 0 member.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the attribute code unchanged. Passing Nothing sends a nil element rather than an
        ''' empty string.
        ''' </summary>
        Public Sub New(ByVal v_sAttributeCode As String)
            MyBase.New
            Me.v_sAttributeCode = v_sAttributeCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLAttributeByAttributeCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLAttributeByAttributeCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAMLAttributeByAttributeCodeResult As dsCALSAVOCompliance.AML_AttributeCalsavoDataTable
        
        ''' <summary>
        ''' The answer uses the same AML_AttributeCalsavoDataTable type as the two-key lookup, so
        ''' callers can handle both results with one code path.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's table instance by reference.
        ''' </summary>
        Public Sub New(ByVal GetAMLAttributeByAttributeCodeResult As dsCALSAVOCompliance.AML_AttributeCalsavoDataTable)
            MyBase.New
            Me.GetAMLAttributeByAttributeCodeResult = GetAMLAttributeByAttributeCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLAttributeCodeByAttributeCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLAttributeCodeByAttributeCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAttributeCode As String
        
        ''' <summary>
        ''' Asks for attribute-code rows by attribute code. The wrapper name
        ''' GetAMLAttributeCodeByAttributeCode is what separates it on the wire from the similarly
        ''' named GetAMLAttributeByAttributeCode.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The single string argument becomes the Order 0 member.
        ''' </summary>
        Public Sub New(ByVal v_sAttributeCode As String)
            MyBase.New
            Me.v_sAttributeCode = v_sAttributeCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLAttributeCodeByAttributeCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLAttributeCodeByAttributeCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAMLAttributeCodeByAttributeCodeResult As dsCALSAVOCompliance.AML_AttributeCodeCalsavoDataTable
        
        ''' <summary>
        ''' The result type here is AML_AttributeCodeCalsavoDataTable, a different table from the
        ''' AML_AttributeCalsavoDataTable returned by the attribute lookups. Mixing the two up in a
        ''' caller gives a compile-time type error, not a silent mistake.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the returned attribute-code table by reference.
        ''' </summary>
        Public Sub New(ByVal GetAMLAttributeCodeByAttributeCodeResult As dsCALSAVOCompliance.AML_AttributeCodeCalsavoDataTable)
            MyBase.New
            Me.GetAMLAttributeCodeByAttributeCodeResult = GetAMLAttributeCodeByAttributeCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLBreachActionByArchiveFlag", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLBreachActionByArchiveFlagRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_sArchiveFlag As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' v_sArchiveFlag is an Integer despite its name. Left unset by this constructor, it is
        ''' sent as 0, while the fund code stays Nothing and is sent as nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The Integer comes first (Order 0) and the fund code second (Order 1). Because the types
        ''' differ, swapping the arguments gives a type mismatch instead of silently exchanging
        ''' values.
        ''' </summary>
        Public Sub New(ByVal v_sArchiveFlag As Integer, ByVal v_sFundCode As String)
            MyBase.New
            ' An Integer has no IsNullable attribute. There is no way to send "no flag": 0 is
            ' always sent in that case.
            Me.v_sArchiveFlag = v_sArchiveFlag
            ' The fund code is the Order 1 member and may be Nothing.
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLBreachActionByArchiveFlagResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLBreachActionByArchiveFlagResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAMLBreachActionByArchiveFlagResult As dsCALSAVOCompliance.AML_BreachActionDataTable
        
        ''' <summary>
        ''' Breach actions come back as AML_BreachActionDataTable. The same table type is used by
        ''' every GetAMLBreachAction variant in this file.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned breach-action table by reference.
        ''' </summary>
        Public Sub New(ByVal GetAMLBreachActionByArchiveFlagResult As dsCALSAVOCompliance.AML_BreachActionDataTable)
            MyBase.New
            Me.GetAMLBreachActionByArchiveFlagResult = GetAMLBreachActionByArchiveFlagResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLBreachActionByBreachSerialCodeNResNumber", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLBreachActionByBreachSerialCodeNResNumberRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBreachSerialCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sResNumber As String
        
        ''' <summary>
        ''' Two string keys, v_sBreachSerialCode at Order 0 and v_sResNumber at Order 1. Both
        ''' default to Nothing when the request is built empty.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Serial code first, res number second. The two are String, so a swapped call compiles and
        ''' sends the wrong value under each name.
        ''' </summary>
        Public Sub New(ByVal v_sBreachSerialCode As String, ByVal v_sResNumber As String)
            MyBase.New
            ' Me separates the field from the identically named parameter.
            Me.v_sBreachSerialCode = v_sBreachSerialCode
            Me.v_sResNumber = v_sResNumber
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLBreachActionByBreachSerialCodeNResNumberResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLBreachActionByBreachSerialCodeNResNumberResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAMLBreachActionByBreachSerialCodeNResNumberResult As dsCALSAVOCompliance.AML_BreachActionDataTable
        
        ''' <summary>
        ''' Same AML_BreachActionDataTable result as the other breach-action queries.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the table reference supplied.
        ''' </summary>
        Public Sub New(ByVal GetAMLBreachActionByBreachSerialCodeNResNumberResult As dsCALSAVOCompliance.AML_BreachActionDataTable)
            MyBase.New
            Me.GetAMLBreachActionByBreachSerialCodeNResNumberResult = GetAMLBreachActionByBreachSerialCodeNResNumberResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLBreachActionByFundCodeNMaxResNumberResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLBreachActionByFundCodeNMaxResNumberResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAMLBreachActionByFundCodeNMaxResNumberResult As dsCALSAVOCompliance.AML_BreachActionDataTable
        
        ''' <summary>
        ''' Its wrapper name ends in Response, and its only body member is the
        ''' AML_BreachActionDataTable result. That result is Nothing unless set through the second
        ''' constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the single result member by reference.
        ''' </summary>
        Public Sub New(ByVal GetAMLBreachActionByFundCodeNMaxResNumberResult As dsCALSAVOCompliance.AML_BreachActionDataTable)
            MyBase.New
            Me.GetAMLBreachActionByFundCodeNMaxResNumberResult = GetAMLBreachActionByFundCodeNMaxResNumberResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLBreachActionByFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLBreachActionByFundCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' Queries breach actions by fund code only, unlike the archive-flag form, which adds an
        ''' Integer filter in front of the fund code.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the fund code as given. Nothing goes out as nil.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLBreachActionByFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLBreachActionByFundCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAMLBreachActionByFundCodeResult As dsCALSAVOCompliance.AML_BreachActionDataTable
        
        ''' <summary>
        ''' The fund-code lookup shares the AML_BreachActionDataTable result type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the result table by reference.
        ''' </summary>
        Public Sub New(ByVal GetAMLBreachActionByFundCodeResult As dsCALSAVOCompliance.AML_BreachActionDataTable)
            MyBase.New
            Me.GetAMLBreachActionByFundCodeResult = GetAMLBreachActionByFundCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLBreachActionByID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLBreachActionByIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sID As String
        
        ''' <summary>
        ''' The lookup by ID takes the ID as a String, v_sID. Numeric IDs therefore have to be
        ''' converted to text before the request is built.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The ID string is stored without conversion or validation.
        ''' </summary>
        Public Sub New(ByVal v_sID As String)
            MyBase.New
            Me.v_sID = v_sID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLBreachActionByIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLBreachActionByIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAMLBreachActionByIDResult As dsCALSAVOCompliance.AML_BreachActionDataTable
        
        ''' <summary>
        ''' Returns the breach-action table for the requested ID.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned table by reference.
        ''' </summary>
        Public Sub New(ByVal GetAMLBreachActionByIDResult As dsCALSAVOCompliance.AML_BreachActionDataTable)
            MyBase.New
            Me.GetAMLBreachActionByIDResult = GetAMLBreachActionByIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLBreachAttachmentsByQActionId", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLBreachAttachmentsByQActionIdRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public qActionId As Integer
        
        ''' <summary>
        ''' Unlike the string-keyed requests, qActionId is an Integer. A request built empty asks
        ''' for action 0, and there is no nil form of this member.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the action ID as an Integer. Under Option Strict Off, which this file sets, a Long
        ''' or a numeric String passed here is converted implicitly and can throw OverflowException
        ''' or InvalidCastException at run time.
        ''' </summary>
        Public Sub New(ByVal qActionId As Integer)
            MyBase.New
            ' Copies the Integer by value into the Order 0 member.
            Me.qActionId = qActionId
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLBreachAttachmentsByQActionIdResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLBreachAttachmentsByQActionIdResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAMLBreachAttachmentsByQActionIdResult As dsCALSAVOCompliance.AML_BreachAttachmentsDataTable
        
        ''' <summary>
        ''' Attachments come back as AML_BreachAttachmentsDataTable, which is also the type that
        ''' UpdateAMLBreachAttachmentsRequest sends.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the attachments table by reference.
        ''' </summary>
        Public Sub New(ByVal GetAMLBreachAttachmentsByQActionIdResult As dsCALSAVOCompliance.AML_BreachAttachmentsDataTable)
            MyBase.New
            Me.GetAMLBreachAttachmentsByQActionIdResult = GetAMLBreachAttachmentsByQActionIdResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLBreachWorkByBreachSerialCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLBreachWorkByBreachSerialCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBreachSerialCode As String
        
        ''' <summary>
        ''' Looks up breach work by serial code. It has the same member name, v_sBreachSerialCode,
        ''' as the breach-action query that also takes a res number.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the serial code as passed.
        ''' </summary>
        Public Sub New(ByVal v_sBreachSerialCode As String)
            MyBase.New
            Me.v_sBreachSerialCode = v_sBreachSerialCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLBreachWorkByBreachSerialCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLBreachWorkByBreachSerialCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAMLBreachWorkByBreachSerialCodeResult As dsCALSAVOCompliance.AML_BreachWorkDataTable
        
        ''' <summary>
        ''' Breach work comes back as AML_BreachWorkDataTable, the type shared by all
        ''' GetAMLBreachWork variants and by UpdateAMLBreachWorkRequest.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's table instance.
        ''' </summary>
        Public Sub New(ByVal GetAMLBreachWorkByBreachSerialCodeResult As dsCALSAVOCompliance.AML_BreachWorkDataTable)
            MyBase.New
            Me.GetAMLBreachWorkByBreachSerialCodeResult = GetAMLBreachWorkByBreachSerialCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLBreachWorkByID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLBreachWorkByIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sID As String
        
        ''' <summary>
        ''' Breach work by string ID, v_sID, with the same shape as the breach-action ID lookup but
        ''' a different wrapper name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The ID is stored without any conversion.
        ''' </summary>
        Public Sub New(ByVal v_sID As String)
            MyBase.New
            Me.v_sID = v_sID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLBreachWorkByIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLBreachWorkByIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAMLBreachWorkByIDResult As dsCALSAVOCompliance.AML_BreachWorkDataTable
        
        ''' <summary>
        ''' Result table for the ID lookup; it is Nothing when the response is built empty.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned table by reference.
        ''' </summary>
        Public Sub New(ByVal GetAMLBreachWorkByIDResult As dsCALSAVOCompliance.AML_BreachWorkDataTable)
            MyBase.New
            Me.GetAMLBreachWorkByIDResult = GetAMLBreachWorkByIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLBreachWorkByProductGroupAndBreachCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLBreachWorkByProductGroupAndBreachCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductGroup As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBreachCode As String
        
        ''' <summary>
        ''' Filters by product group (Order 0) and breach code (Order 1), both strings that may be
        ''' Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Product group first, breach code second. Because both are String,
        ''' GetAMLBreachWorkByProductGroupAndBreachCodeRequest(breachCode, productGroup) compiles
        ''' and sends the breach code as the product group.
        ''' </summary>
        Public Sub New(ByVal v_sProductGroup As String, ByVal v_sBreachCode As String)
            MyBase.New
            ' Me picks out the field, since the parameter has the same name.
            Me.v_sProductGroup = v_sProductGroup
            Me.v_sBreachCode = v_sBreachCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLBreachWorkByProductGroupAndBreachCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLBreachWorkByProductGroupAndBreachCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAMLBreachWorkByProductGroupAndBreachCodeResult As dsCALSAVOCompliance.AML_BreachWorkDataTable
        
        ''' <summary>
        ''' Same AML_BreachWorkDataTable result as the single-key breach-work queries.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the result table by reference.
        ''' </summary>
        Public Sub New(ByVal GetAMLBreachWorkByProductGroupAndBreachCodeResult As dsCALSAVOCompliance.AML_BreachWorkDataTable)
            MyBase.New
            Me.GetAMLBreachWorkByProductGroupAndBreachCodeResult = GetAMLBreachWorkByProductGroupAndBreachCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLBreachWorkByProductGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLBreachWorkByProductGroupRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductGroup As String
        
        ''' <summary>
        ''' The product-group-only form of the breach-work query, with one Order 0 member.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the product group unchanged.
        ''' </summary>
        Public Sub New(ByVal v_sProductGroup As String)
            MyBase.New
            Me.v_sProductGroup = v_sProductGroup
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLBreachWorkByProductGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLBreachWorkByProductGroupResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAMLBreachWorkByProductGroupResult As dsCALSAVOCompliance.AML_BreachWorkDataTable
        
        ''' <summary>
        ''' Returns breach work for the given product group.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the returned table by reference.
        ''' </summary>
        Public Sub New(ByVal GetAMLBreachWorkByProductGroupResult As dsCALSAVOCompliance.AML_BreachWorkDataTable)
            MyBase.New
            Me.GetAMLBreachWorkByProductGroupResult = GetAMLBreachWorkByProductGroupResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLCompositeRuleByCompositeRuleCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLCompositeRuleByCompositeRuleCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCompositeRuleCode As String
        
        ''' <summary>
        ''' Fetches composite rules by a single string code.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The composite rule code is stored as given. Nothing is sent as nil.
        ''' </summary>
        Public Sub New(ByVal v_sCompositeRuleCode As String)
            MyBase.New
            Me.v_sCompositeRuleCode = v_sCompositeRuleCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLCompositeRuleByCompositeRuleCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLCompositeRuleByCompositeRuleCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAMLCompositeRuleByCompositeRuleCodeResult As dsCALSAVOCompliance.AML_CompositeRuleDataTable
        
        ''' <summary>
        ''' Composite rules come back as AML_CompositeRuleDataTable, which is separate from the
        ''' AML_CompositeRuleDetailDataTable used by the detail queries.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the returned rule table by reference.
        ''' </summary>
        Public Sub New(ByVal GetAMLCompositeRuleByCompositeRuleCodeResult As dsCALSAVOCompliance.AML_CompositeRuleDataTable)
            MyBase.New
            Me.GetAMLCompositeRuleByCompositeRuleCodeResult = GetAMLCompositeRuleByCompositeRuleCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupNBreachCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupNBreachCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCompositeRuleCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductGroup As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBreachCode As String
        
        ''' <summary>
        ''' The widest detail query, with three string members in order: composite rule code (0),
        ''' product group (1) and breach code (2).
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order is rule code, product group, breach code. All three are String, so any
        ''' reordering at a call site compiles and moves the values to the wrong elements.
        ''' </summary>
        Public Sub New(ByVal v_sCompositeRuleCode As String, ByVal v_sProductGroup As String, ByVal v_sBreachCode As String)
            MyBase.New
            ' Each of the three assignments needs Me because each parameter shadows its field.
            Me.v_sCompositeRuleCode = v_sCompositeRuleCode
            Me.v_sProductGroup = v_sProductGroup
            Me.v_sBreachCode = v_sBreachCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupNBreachCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupNBreachCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupNBreachCodeResult As dsCALSAVOCompliance.AML_CompositeRuleDetailDataTable
        
        ''' <summary>
        ''' Detail rows come back as AML_CompositeRuleDetailDataTable, shared with the two narrower
        ''' detail queries.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the detail table by reference.
        ''' </summary>
        Public Sub New(ByVal GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupNBreachCodeResult As dsCALSAVOCompliance.AML_CompositeRuleDetailDataTable)
            MyBase.New
            Me.GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupNBreachCodeResult = GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupNBreachCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCompositeRuleCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductGroup As String
        
        ''' <summary>
        ''' The two-key detail query: composite rule code at Order 0, product group at Order 1.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Rule code first, product group second. Both are strings, so the compiler does not catch
        ''' a swap.
        ''' </summary>
        Public Sub New(ByVal v_sCompositeRuleCode As String, ByVal v_sProductGroup As String)
            MyBase.New
            ' Field assignments follow the same order as the parameters.
            Me.v_sCompositeRuleCode = v_sCompositeRuleCode
            Me.v_sProductGroup = v_sProductGroup
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupResult As dsCALSAVOCompliance.AML_CompositeRuleDetailDataTable
        
        ''' <summary>
        ''' The same detail table type as the three-key and one-key variants.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's detail table instance.
        ''' </summary>
        Public Sub New(ByVal GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupResult As dsCALSAVOCompliance.AML_CompositeRuleDetailDataTable)
            MyBase.New
            Me.GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupResult = GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLCompositeRuleDetailByCompositeRuleCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLCompositeRuleDetailByCompositeRuleCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCompositeRuleCode As String
        
        ''' <summary>
        ''' The one-key detail query, by composite rule code only.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the rule code unchanged.
        ''' </summary>
        Public Sub New(ByVal v_sCompositeRuleCode As String)
            MyBase.New
            Me.v_sCompositeRuleCode = v_sCompositeRuleCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLCompositeRuleDetailByCompositeRuleCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLCompositeRuleDetailByCompositeRuleCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAMLCompositeRuleDetailByCompositeRuleCodeResult As dsCALSAVOCompliance.AML_CompositeRuleDetailDataTable
        
        ''' <summary>
        ''' Returns detail rows for the whole composite rule code.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the result table by reference.
        ''' </summary>
        Public Sub New(ByVal GetAMLCompositeRuleDetailByCompositeRuleCodeResult As dsCALSAVOCompliance.AML_CompositeRuleDetailDataTable)
            MyBase.New
            Me.GetAMLCompositeRuleDetailByCompositeRuleCodeResult = GetAMLCompositeRuleDetailByCompositeRuleCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLProductGroupByProductGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLProductGroupByProductGroupRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductGroup As String
        
        ''' <summary>
        ''' Looks up product groups by a product group string.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The product group is stored as passed.
        ''' </summary>
        Public Sub New(ByVal v_sProductGroup As String)
            MyBase.New
            Me.v_sProductGroup = v_sProductGroup
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLProductGroupByProductGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLProductGroupByProductGroupResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAMLProductGroupByProductGroupResult As dsCALSAVOCompliance.AML_ProductGroupCalsavoDataTable
        
        ''' <summary>
        ''' Product groups come back as AML_ProductGroupCalsavoDataTable, the same type that
        ''' UpdateAMLProductGroupRequest sends.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the returned table by reference.
        ''' </summary>
        Public Sub New(ByVal GetAMLProductGroupByProductGroupResult As dsCALSAVOCompliance.AML_ProductGroupCalsavoDataTable)
            MyBase.New
            Me.GetAMLProductGroupByProductGroupResult = GetAMLProductGroupByProductGroupResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLRuleByProductGroupAndBreachCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLRuleByProductGroupAndBreachCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductGroup As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBreachCode As String
        
        ''' <summary>
        ''' Rule lookup by product group (Order 0) and breach code (Order 1), with the same key pair
        ''' as the breach-work and algo-param queries.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Product group first, breach code second. Since both are String, the order is enforced
        ''' only by the parameter names.
        ''' </summary>
        Public Sub New(ByVal v_sProductGroup As String, ByVal v_sBreachCode As String)
            MyBase.New
            ' Me on the left side selects the field, not the parameter.
            Me.v_sProductGroup = v_sProductGroup
            Me.v_sBreachCode = v_sBreachCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLRuleByProductGroupAndBreachCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLRuleByProductGroupAndBreachCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAMLRuleByProductGroupAndBreachCodeResult As dsCALSAVOCompliance.AML_RuleDataTable
        
        ''' <summary>
        ''' Rules come back as AML_RuleDataTable, shared with the product-group-only rule query and
        ''' with UpdateAMLRuleRequest.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned rule table by reference.
        ''' </summary>
        Public Sub New(ByVal GetAMLRuleByProductGroupAndBreachCodeResult As dsCALSAVOCompliance.AML_RuleDataTable)
            MyBase.New
            Me.GetAMLRuleByProductGroupAndBreachCodeResult = GetAMLRuleByProductGroupAndBreachCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLRuleByProductGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLRuleByProductGroupRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductGroup As String
        
        ''' <summary>
        ''' The rule query narrowed by product group alone.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The product group string becomes the Order 0 member unchanged.
        ''' </summary>
        Public Sub New(ByVal v_sProductGroup As String)
            MyBase.New
            Me.v_sProductGroup = v_sProductGroup
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLRuleByProductGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLRuleByProductGroupResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAMLRuleByProductGroupResult As dsCALSAVOCompliance.AML_RuleDataTable
        
        ''' <summary>
        ''' Returns the AML_RuleDataTable for the product group.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the result table by reference.
        ''' </summary>
        Public Sub New(ByVal GetAMLRuleByProductGroupResult As dsCALSAVOCompliance.AML_RuleDataTable)
            MyBase.New
            Me.GetAMLRuleByProductGroupResult = GetAMLRuleByProductGroupResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLTransactionCodeMappingByExtCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLTransactionCodeMappingByExtCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExtCode As String
        
        ''' <summary>
        ''' Reads transaction code mappings by ext code. It has the same single-member shape as the
        ''' delete request for that code, but a different wrapper name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The ext code is stored as given.
        ''' </summary>
        Public Sub New(ByVal v_sExtCode As String)
            MyBase.New
            Me.v_sExtCode = v_sExtCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLTransactionCodeMappingByExtCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLTransactionCodeMappingByExtCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAMLTransactionCodeMappingByExtCodeResult As dsCALSAVOCompliance.AML_TransactionCodeMappingDataTable
        
        ''' <summary>
        ''' Mappings come back as AML_TransactionCodeMappingDataTable, the type shared by all three
        ''' mapping queries and by UpdateAMLTransactionCodeMappingRequest.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the returned mapping table by reference.
        ''' </summary>
        Public Sub New(ByVal GetAMLTransactionCodeMappingByExtCodeResult As dsCALSAVOCompliance.AML_TransactionCodeMappingDataTable)
            MyBase.New
            Me.GetAMLTransactionCodeMappingByExtCodeResult = GetAMLTransactionCodeMappingByExtCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLTransactionCodeMappingBySourceType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLTransactionCodeMappingBySourceTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSourceType As String
        
        ''' <summary>
        ''' Filters mappings by a source type string.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The source type becomes the Order 0 member, unchanged.
        ''' </summary>
        Public Sub New(ByVal v_sSourceType As String)
            MyBase.New
            Me.v_sSourceType = v_sSourceType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLTransactionCodeMappingBySourceTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLTransactionCodeMappingBySourceTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAMLTransactionCodeMappingBySourceTypeResult As dsCALSAVOCompliance.AML_TransactionCodeMappingDataTable
        
        ''' <summary>
        ''' Returns the mapping table filtered by source type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the result table by reference.
        ''' </summary>
        Public Sub New(ByVal GetAMLTransactionCodeMappingBySourceTypeResult As dsCALSAVOCompliance.AML_TransactionCodeMappingDataTable)
            MyBase.New
            Me.GetAMLTransactionCodeMappingBySourceTypeResult = GetAMLTransactionCodeMappingBySourceTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLTransactionCodeMapping", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLTransactionCodeMappingRequest
        
        ''' <summary>
        ''' This request has no body members, so the unfiltered mapping query sends only its wrapper
        ''' element and there are no parameters to set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLTransactionCodeMappingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAMLTransactionCodeMappingResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAMLTransactionCodeMappingResult As dsCALSAVOCompliance.AML_TransactionCodeMappingDataTable
        
        ''' <summary>
        ''' The unfiltered query returns the same AML_TransactionCodeMappingDataTable type as the
        ''' filtered ones.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the full mapping table by reference.
        ''' </summary>
        Public Sub New(ByVal GetAMLTransactionCodeMappingResult As dsCALSAVOCompliance.AML_TransactionCodeMappingDataTable)
            MyBase.New
            Me.GetAMLTransactionCodeMappingResult = GetAMLTransactionCodeMappingResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAML_ClientStatusList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAML_ClientStatusListRequest
        
        ''' <summary>
        ''' The client status list request carries no parameters, only its wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAML_ClientStatusListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAML_ClientStatusListResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAML_ClientStatusListResult As dsCALSAVOCompliance.AML_ClientStatusListDataTable
        
        ''' <summary>
        ''' The status list comes back as AML_ClientStatusListDataTable, the type that
        ''' UpdateAML_ClientStatusListRequest sends back for saving.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned list table by reference.
        ''' </summary>
        Public Sub New(ByVal GetAML_ClientStatusListResult As dsCALSAVOCompliance.AML_ClientStatusListDataTable)
            MyBase.New
            Me.GetAML_ClientStatusListResult = GetAML_ClientStatusListResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAlgoParamByID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAlgoParamByIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sID As String
        
        ''' <summary>
        ''' Algo parameters by string ID, v_sID.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the ID string unchanged.
        ''' </summary>
        Public Sub New(ByVal v_sID As String)
            MyBase.New
            Me.v_sID = v_sID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAlgoParamByIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAlgoParamByIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAlgoParamByIDResult As dsCALSAVOCompliance.AML_AlgoParamDataTable
        
        ''' <summary>
        ''' Algo parameters come back as AML_AlgoParamDataTable, shared with the product-group
        ''' queries and with UpdateAMLAlgoParamRequest.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the returned table by reference.
        ''' </summary>
        Public Sub New(ByVal GetAlgoParamByIDResult As dsCALSAVOCompliance.AML_AlgoParamDataTable)
            MyBase.New
            Me.GetAlgoParamByIDResult = GetAlgoParamByIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAlgoParamByProductGroupAndBreachCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAlgoParamByProductGroupAndBreachCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductGroup As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBreachCode As String
        
        ''' <summary>
        ''' Algo parameters by product group (Order 0) and breach code (Order 1), both nullable
        ''' strings.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Product group first, breach code second. Both are strings, so a swapped call compiles
        ''' and sends each value under the other element.
        ''' </summary>
        Public Sub New(ByVal v_sProductGroup As String, ByVal v_sBreachCode As String)
            MyBase.New
            ' Me makes each line write to the field rather than to the parameter.
            Me.v_sProductGroup = v_sProductGroup
            Me.v_sBreachCode = v_sBreachCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAlgoParamByProductGroupAndBreachCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAlgoParamByProductGroupAndBreachCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAlgoParamByProductGroupAndBreachCodeResult As dsCALSAVOCompliance.AML_AlgoParamDataTable
        
        ''' <summary>
        ''' Same AML_AlgoParamDataTable result as the ID lookup.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the result table by reference.
        ''' </summary>
        Public Sub New(ByVal GetAlgoParamByProductGroupAndBreachCodeResult As dsCALSAVOCompliance.AML_AlgoParamDataTable)
            MyBase.New
            Me.GetAlgoParamByProductGroupAndBreachCodeResult = GetAlgoParamByProductGroupAndBreachCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAlgoParamByProductGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAlgoParamByProductGroupRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductGroup As String
        
        ''' <summary>
        ''' The product-group-only algo-param query.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The product group is stored as given.
        ''' </summary>
        Public Sub New(ByVal v_sProductGroup As String)
            MyBase.New
            Me.v_sProductGroup = v_sProductGroup
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAlgoParamByProductGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAlgoParamByProductGroupResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAlgoParamByProductGroupResult As dsCALSAVOCompliance.AML_AlgoParamDataTable
        
        ''' <summary>
        ''' Returns algo parameters for one product group.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the returned table by reference.
        ''' </summary>
        Public Sub New(ByVal GetAlgoParamByProductGroupResult As dsCALSAVOCompliance.AML_AlgoParamDataTable)
            MyBase.New
            Me.GetAlgoParamByProductGroupResult = GetAlgoParamByProductGroupResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoDORDAVIOApproalTrnByApprovalID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoDORDAVIOApproalTrnByApprovalIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sApprovalID As String
        
        ''' <summary>
        ''' Fetches approval rows by a string approval ID. The wrapper name is spelled
        ''' GetFoDORDAVIOApproalTrnByApprovalID, and that exact spelling is what appears on the
        ''' wire.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the approval ID as passed.
        ''' </summary>
        Public Sub New(ByVal v_sApprovalID As String)
            MyBase.New
            Me.v_sApprovalID = v_sApprovalID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoDORDAVIOApproalTrnByApprovalIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoDORDAVIOApproalTrnByApprovalIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoDORDAVIOApproalTrnByApprovalIDResult As DsProRskMo.FoDORDAVIOApprovalTrnDataTable
        
        ''' <summary>
        ''' The result type comes from DsProRskMo, the approval table with the qApprovalID to
        ''' KeyInBy columns. Its typed row properties throw InvalidCastException when read on a
        ''' column that came back as DBNull.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the approval table by reference. Reading rows from it goes through the typed Item
        ''' indexer and row properties of DsProRskMo.
        ''' </summary>
        Public Sub New(ByVal GetFoDORDAVIOApproalTrnByApprovalIDResult As DsProRskMo.FoDORDAVIOApprovalTrnDataTable)
            MyBase.New
            Me.GetFoDORDAVIOApproalTrnByApprovalIDResult = GetFoDORDAVIOApproalTrnByApprovalIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sApprovedBy As String
        
        ''' <summary>
        ''' Two string keys: v_sID at Order 0 and v_sApprovedBy at Order 1.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The ID comes first, then the approver. Both are String, so swapping them at a call site
        ''' compiles and sends the approver as the ID.
        ''' </summary>
        Public Sub New(ByVal v_sID As String, ByVal v_sApprovedBy As String)
            MyBase.New
            ' Me is required because the parameter names match the field names.
            Me.v_sID = v_sID
            Me.v_sApprovedBy = v_sApprovedBy
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByResult As DsProRskMo.FoDORDAVIOApprovalTrnDataTable
        
        ''' <summary>
        ''' Returns DsProRskMo.FoDORDAVIOApprovalTrnDataTable, the same approval table type as the
        ''' approval-ID lookup.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned approval table by reference.
        ''' </summary>
        Public Sub New(ByVal GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByResult As DsProRskMo.FoDORDAVIOApprovalTrnDataTable)
            MyBase.New
            Me.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByResult = GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoDORDAVIOApprovalTrnByTradeDateApprovedByRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sApprovedBy As String
        
        ''' <summary>
        ''' The trade date is a Date at Order 0 with no IsNullable, so an empty-built request sends
        ''' Date's default of midnight, 1 January 0001, rather than omitting the date.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The Date comes first, then the approver string. The types differ, so swapping them does
        ''' not compile under normal overload rules; with Option Strict Off, a String passed as the
        ''' Date is converted at run time and throws if it is not a date.
        ''' </summary>
        Public Sub New(ByVal v_dtTradeDate As Date, ByVal v_sApprovedBy As String)
            MyBase.New
            ' A Date is a value type and is copied, time of day included. Whatever time part the
            ' caller's value holds goes out with it.
            Me.v_dtTradeDate = v_dtTradeDate
            ' The approver is the Order 1 member and may be Nothing.
            Me.v_sApprovedBy = v_sApprovedBy
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoDORDAVIOApprovalTrnByTradeDateApprovedByResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoDORDAVIOApprovalTrnByTradeDateApprovedByResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoDORDAVIOApprovalTrnByTradeDateApprovedByResult As DsProRskMo.FoDORDAVIOApprovalTrnDataTable
        
        ''' <summary>
        ''' The trade-date query returns the same DsProRskMo approval table type as the ID-based
        ''' queries.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the approval table by reference.
        ''' </summary>
        Public Sub New(ByVal GetFoDORDAVIOApprovalTrnByTradeDateApprovedByResult As DsProRskMo.FoDORDAVIOApprovalTrnDataTable)
            MyBase.New
            Me.GetFoDORDAVIOApprovalTrnByTradeDateApprovedByResult = GetFoDORDAVIOApprovalTrnByTradeDateApprovedByResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTranID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sApprovedBy As String
        
        ''' <summary>
        ''' The count request takes the transaction ID (Order 0) and the approver (Order 1), with
        ''' the same two-string shape as the row query by event ID and approver.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Transaction ID first, then the approver. Both are strings, so the compiler cannot catch
        ''' a swap.
        ''' </summary>
        Public Sub New(ByVal v_sTranID As String, ByVal v_sApprovedBy As String)
            MyBase.New
            ' Me disambiguates field and parameter.
            Me.v_sTranID = v_sTranID
            Me.v_sApprovedBy = v_sApprovedBy
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByResult As Double
        
        ''' <summary>
        ''' The count arrives as a Double rather than an Integer. Whole numbers up to 2^53 are exact
        ''' in a Double, so a result of 3 reads as exactly 3.0 and a test against 0 is reliable.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the Double by value into the only body member. An empty-built response reads 0.
        ''' </summary>
        Public Sub New(ByVal GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByResult As Double)
            MyBase.New
            Me.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByResult = GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoDORDAVIOApprovalTrnCountByID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoDORDAVIOApprovalTrnCountByIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrxID As String
        
        ''' <summary>
        ''' A count by one string transaction ID, v_sTrxID.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the ID string unchanged.
        ''' </summary>
        Public Sub New(ByVal v_sTrxID As String)
            MyBase.New
            Me.v_sTrxID = v_sTrxID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoDORDAVIOApprovalTrnCountByIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoDORDAVIOApprovalTrnCountByIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetFoDORDAVIOApprovalTrnCountByIDResult As Double
        
        ''' <summary>
        ''' Another Double count. A response created with the parameterless constructor reports 0,
        ''' the same value as a real count of zero.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the count value into the result member.
        ''' </summary>
        Public Sub New(ByVal GetFoDORDAVIOApprovalTrnCountByIDResult As Double)
            MyBase.New
            Me.GetFoDORDAVIOApprovalTrnCountByIDResult = GetFoDORDAVIOApprovalTrnCountByIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUser As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCompanyID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCAClass As String
        
        ''' <summary>
        ''' Four members in order: user (String, 0), date (Date, 1), company ID (String, 2) and
        ''' v_sCAClass (String, 3). The Date has no nil form and defaults to 1 January 0001.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order is user, date, company, v_sCAClass. The Date sits between the strings,
        ''' so swapping the first two arguments fails, but swapping company and v_sCAClass compiles
        ''' and sends them under each other's names.
        ''' </summary>
        Public Sub New(ByVal v_sUser As String, ByVal v_dtDate As Date, ByVal v_sCompanyID As String, ByVal v_sCAClass As String)
            MyBase.New
            ' Each of the four assignments uses Me, because all four parameters shadow fields.
            Me.v_sUser = v_sUser
            ' The date is copied with its time part intact.
            Me.v_dtDate = v_dtDate
            Me.v_sCompanyID = v_sCompanyID
            Me.v_sCAClass = v_sCAClass
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyResult As Double
        
        ''' <summary>
        ''' The total comes back as a Double. Decimal fractions are not exact in binary: 0.1 + 0.2
        ''' in Double is 0.30000000000000004, so comparing two totals with = can fail by a tiny
        ''' amount.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the Double total into the result member.
        ''' </summary>
        Public Sub New(ByVal GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyResult As Double)
            MyBase.New
            Me.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyResult = GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUser As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCompanyID As String
        
        ''' <summary>
        ''' The three-member sibling of the total request above, with the same user, date and
        ''' company ID in the same Order positions but no v_sCAClass member.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' User, date, company. The Date sits in the middle, and with Option Strict Off a date-like
        ''' String in that slot is converted at run time rather than rejected at compile time.
        ''' </summary>
        Public Sub New(ByVal v_sUser As String, ByVal v_dtDate As Date, ByVal v_sCompanyID As String)
            MyBase.New
            ' Me is needed for each assignment because the names are shared.
            Me.v_sUser = v_sUser
            Me.v_dtDate = v_dtDate
            Me.v_sCompanyID = v_sCompanyID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyResult As Double
        
        ''' <summary>
        ''' A Double total again. Round it before display or comparison, since the binary value can
        ''' differ from the decimal sum in the last digits.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the total into the result member.
        ''' </summary>
        Public Sub New(ByVal GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyResult As Double)
            MyBase.New
            Me.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyResult = GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGrpLimitTypeByFundGrpCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundGrpLimitTypeByFundGrpCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strFundGrpCode As String
        
        ''' <summary>
        ''' Fund group limit types by group code; the member here uses the v_str prefix,
        ''' v_strFundGrpCode.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the group code unchanged.
        ''' </summary>
        Public Sub New(ByVal v_strFundGrpCode As String)
            MyBase.New
            Me.v_strFundGrpCode = v_strFundGrpCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGrpLimitTypeByFundGrpCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundGrpLimitTypeByFundGrpCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundGrpLimitTypeByFundGrpCodeResult As dsCALSAVOCompliance._Limit_FundGrpLimitTypeDataTable
        
        ''' <summary>
        ''' Results use dsCALSAVOCompliance._Limit_FundGrpLimitTypeDataTable, shared with the two
        ''' related queries and with Update_Limit_FundGrpLimitTypeRequest.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the returned table by reference.
        ''' </summary>
        Public Sub New(ByVal GetFundGrpLimitTypeByFundGrpCodeResult As dsCALSAVOCompliance._Limit_FundGrpLimitTypeDataTable)
            MyBase.New
            Me.GetFundGrpLimitTypeByFundGrpCodeResult = GetFundGrpLimitTypeByFundGrpCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGrpLimitTypeByFundGrpCode_LimitType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundGrpLimitTypeByFundGrpCode_LimitTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strFundGrpCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strLimitType As String
        
        ''' <summary>
        ''' Group code (Order 0) and limit type (Order 1), both nullable strings.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Group code first, then limit type. Both are String, so the order is held only by
        ''' convention at call sites.
        ''' </summary>
        Public Sub New(ByVal v_strFundGrpCode As String, ByVal v_strLimitType As String)
            MyBase.New
            ' Me points each assignment at the field.
            Me.v_strFundGrpCode = v_strFundGrpCode
            Me.v_strLimitType = v_strLimitType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGrpLimitTypeByFundGrpCode_LimitTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundGrpLimitTypeByFundGrpCode_LimitTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundGrpLimitTypeByFundGrpCode_LimitTypeResult As dsCALSAVOCompliance._Limit_FundGrpLimitTypeDataTable
        
        ''' <summary>
        ''' Same fund-group limit-type table as the group-code-only query.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the result table by reference.
        ''' </summary>
        Public Sub New(ByVal GetFundGrpLimitTypeByFundGrpCode_LimitTypeResult As dsCALSAVOCompliance._Limit_FundGrpLimitTypeDataTable)
            MyBase.New
            Me.GetFundGrpLimitTypeByFundGrpCode_LimitTypeResult = GetFundGrpLimitTypeByFundGrpCode_LimitTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGrpLimitTypeByLimitType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundGrpLimitTypeByLimitTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strLimitType As String
        
        ''' <summary>
        ''' Fund group limit types filtered by limit type only.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The limit type becomes the Order 0 member unchanged.
        ''' </summary>
        Public Sub New(ByVal v_strLimitType As String)
            MyBase.New
            Me.v_strLimitType = v_strLimitType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGrpLimitTypeByLimitTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundGrpLimitTypeByLimitTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundGrpLimitTypeByLimitTypeResult As dsCALSAVOCompliance._Limit_FundGrpLimitTypeDataTable
        
        ''' <summary>
        ''' Returns the fund-group limit-type table for one limit type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the returned table by reference.
        ''' </summary>
        Public Sub New(ByVal GetFundGrpLimitTypeByLimitTypeResult As dsCALSAVOCompliance._Limit_FundGrpLimitTypeDataTable)
            MyBase.New
            Me.GetFundGrpLimitTypeByLimitTypeResult = GetFundGrpLimitTypeByLimitTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundLimitTypeByFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundLimitTypeByFundCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strFundCode As String
        
        ''' <summary>
        ''' The fund-level counterpart of the group queries, keyed by v_strFundCode.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the fund code as given.
        ''' </summary>
        Public Sub New(ByVal v_strFundCode As String)
            MyBase.New
            Me.v_strFundCode = v_strFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundLimitTypeByFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundLimitTypeByFundCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundLimitTypeByFundCodeResult As dsCALSAVOCompliance._Limit_FundLimitTypeDataTable
        
        ''' <summary>
        ''' Fund limit types come back as _Limit_FundLimitTypeDataTable, a different type from the
        ''' fund-group table. Code written for one will not accept the other.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the fund limit-type table by reference.
        ''' </summary>
        Public Sub New(ByVal GetFundLimitTypeByFundCodeResult As dsCALSAVOCompliance._Limit_FundLimitTypeDataTable)
            MyBase.New
            Me.GetFundLimitTypeByFundCodeResult = GetFundLimitTypeByFundCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundLimitTypeByFundCode_LimitType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundLimitTypeByFundCode_LimitTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strLimitType As String
        
        ''' <summary>
        ''' Fund code (Order 0) and limit type (Order 1), both strings.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code first, then limit type. A swap compiles because both are String.
        ''' </summary>
        Public Sub New(ByVal v_strFundCode As String, ByVal v_strLimitType As String)
            MyBase.New
            ' Me separates each field from its same-named parameter.
            Me.v_strFundCode = v_strFundCode
            Me.v_strLimitType = v_strLimitType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundLimitTypeByFundCode_LimitTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundLimitTypeByFundCode_LimitTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundLimitTypeByFundCode_LimitTypeResult As dsCALSAVOCompliance._Limit_FundLimitTypeDataTable
        
        ''' <summary>
        ''' The same _Limit_FundLimitTypeDataTable result as the fund-code-only query.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the result table by reference.
        ''' </summary>
        Public Sub New(ByVal GetFundLimitTypeByFundCode_LimitTypeResult As dsCALSAVOCompliance._Limit_FundLimitTypeDataTable)
            MyBase.New
            Me.GetFundLimitTypeByFundCode_LimitTypeResult = GetFundLimitTypeByFundCode_LimitTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundLimitTypeByLimitType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundLimitTypeByLimitTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strLimitType As String
        
        ''' <summary>
        ''' Fund limit types by limit type only.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The limit type string is stored unchanged.
        ''' </summary>
        Public Sub New(ByVal v_strLimitType As String)
            MyBase.New
            Me.v_strLimitType = v_strLimitType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundLimitTypeByLimitTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundLimitTypeByLimitTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundLimitTypeByLimitTypeResult As dsCALSAVOCompliance._Limit_FundLimitTypeDataTable
        
        ''' <summary>
        ''' Returns fund limit types for one limit type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the table by reference.
        ''' </summary>
        Public Sub New(ByVal GetFundLimitTypeByLimitTypeResult As dsCALSAVOCompliance._Limit_FundLimitTypeDataTable)
            MyBase.New
            Me.GetFundLimitTypeByLimitTypeResult = GetFundLimitTypeByLimitTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStockAttributeByLTAttribute", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStockAttributeByLTAttributeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strLimitType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strAttribute As String
        
        ''' <summary>
        ''' Stock attributes by limit type (Order 0) and attribute (Order 1); the members use the
        ''' v_str prefix.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Limit type first, attribute second. Both are String, so nothing stops a reversed call
        ''' from compiling.
        ''' </summary>
        Public Sub New(ByVal v_strLimitType As String, ByVal v_strAttribute As String)
            MyBase.New
            ' Me writes the limit type into the field.
            Me.v_strLimitType = v_strLimitType
            Me.v_strAttribute = v_strAttribute
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStockAttributeByLTAttributeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStockAttributeByLTAttributeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStockAttributeByLTAttributeResult As dsCALSAVOCompliance._Limit_StockAttributeDataTable
        
        ''' <summary>
        ''' Stock attributes come back as _Limit_StockAttributeDataTable, also used by the
        ''' stock-code queries and by Update_Limit_StockAttributeRequest.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the returned table by reference.
        ''' </summary>
        Public Sub New(ByVal GetStockAttributeByLTAttributeResult As dsCALSAVOCompliance._Limit_StockAttributeDataTable)
            MyBase.New
            Me.GetStockAttributeByLTAttributeResult = GetStockAttributeByLTAttributeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStockAttributeByLTAttributeStockName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStockAttributeByLTAttributeStockNameRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strLimitType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strAttribute As String
        
        ''' <summary>
        ''' Takes the same two members in the same order as the previous request. Only the wrapper
        ''' name differs, and it selects the operation that returns the StockName variant of the
        ''' table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Limit type, then attribute, as in GetStockAttributeByLTAttributeRequest. The two request
        ''' classes cannot be used in each other's place, even with identical fields.
        ''' </summary>
        Public Sub New(ByVal v_strLimitType As String, ByVal v_strAttribute As String)
            MyBase.New
            ' Me qualifies each target field.
            Me.v_strLimitType = v_strLimitType
            Me.v_strAttribute = v_strAttribute
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStockAttributeByLTAttributeStockNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStockAttributeByLTAttributeStockNameResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStockAttributeByLTAttributeStockNameResult As dsCALSAVOCompliance._Limit_StockAttribute_StockNameDataTable
        
        ''' <summary>
        ''' This result is _Limit_StockAttribute_StockNameDataTable, not
        ''' _Limit_StockAttributeDataTable, so it cannot be passed where the plain stock-attribute
        ''' table is expected.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the StockName table by reference.
        ''' </summary>
        Public Sub New(ByVal GetStockAttributeByLTAttributeStockNameResult As dsCALSAVOCompliance._Limit_StockAttribute_StockNameDataTable)
            MyBase.New
            Me.GetStockAttributeByLTAttributeStockNameResult = GetStockAttributeByLTAttributeStockNameResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStockAttributeByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStockAttributeByStockCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strStockCode As String
        
        ''' <summary>
        ''' Stock attributes by stock code, in member v_strStockCode.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the stock code unchanged.
        ''' </summary>
        Public Sub New(ByVal v_strStockCode As String)
            MyBase.New
            Me.v_strStockCode = v_strStockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStockAttributeByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStockAttributeByStockCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStockAttributeByStockCodeResult As dsCALSAVOCompliance._Limit_StockAttributeDataTable
        
        ''' <summary>
        ''' Returns _Limit_StockAttributeDataTable for one stock.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the result table by reference.
        ''' </summary>
        Public Sub New(ByVal GetStockAttributeByStockCodeResult As dsCALSAVOCompliance._Limit_StockAttributeDataTable)
            MyBase.New
            Me.GetStockAttributeByStockCodeResult = GetStockAttributeByStockCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStockAttributeByStockCode_LimitType_Attribute", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStockAttributeByStockCode_LimitType_AttributeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLimitType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAttribute As String
        
        ''' <summary>
        ''' Three string keys with the v_s prefix: stock code (0), limit type (1) and attribute (2).
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The order is stock code, limit type, attribute. All three are String, so any permutation
        ''' at a call site compiles.
        ''' </summary>
        Public Sub New(ByVal v_sStockCode As String, ByVal v_sLimitType As String, ByVal v_sAttribute As String)
            MyBase.New
            ' Each line needs Me because all three parameters shadow fields.
            Me.v_sStockCode = v_sStockCode
            Me.v_sLimitType = v_sLimitType
            Me.v_sAttribute = v_sAttribute
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStockAttributeByStockCode_LimitType_AttributeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStockAttributeByStockCode_LimitType_AttributeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStockAttributeByStockCode_LimitType_AttributeResult As dsCALSAVOCompliance._Limit_StockAttributeDataTable
        
        ''' <summary>
        ''' The same _Limit_StockAttributeDataTable as the single-key stock query.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned table by reference.
        ''' </summary>
        Public Sub New(ByVal GetStockAttributeByStockCode_LimitType_AttributeResult As dsCALSAVOCompliance._Limit_StockAttributeDataTable)
            MyBase.New
            Me.GetStockAttributeByStockCode_LimitType_AttributeResult = GetStockAttributeByStockCode_LimitType_AttributeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetVetoByCriteria", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetVetoByCriteriaRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sKey As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSign As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sValue As String
        
        ''' <summary>
        ''' Three string members, v_sKey (0), v_sSign (1) and v_sValue (2), all sent as text. Any
        ''' comparison they describe is carried out wherever the request is handled, not here.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Key, sign, value. All three are strings and could be passed in any order without a
        ''' compile error.
        ''' </summary>
        Public Sub New(ByVal v_sKey As String, ByVal v_sSign As String, ByVal v_sValue As String)
            MyBase.New
            ' Me targets each field.
            Me.v_sKey = v_sKey
            Me.v_sSign = v_sSign
            Me.v_sValue = v_sValue
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetVetoByCriteriaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetVetoByCriteriaResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetVetoByCriteriaResult As dsCALSAVOCompliance._VetoDataTable
        
        ''' <summary>
        ''' Veto rows come back as _VetoDataTable, a different type from the fund and stock veto
        ''' tables below.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the veto table by reference.
        ''' </summary>
        Public Sub New(ByVal GetVetoByCriteriaResult As dsCALSAVOCompliance._VetoDataTable)
            MyBase.New
            Me.GetVetoByCriteriaResult = GetVetoByCriteriaResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetVetoFundbyCriteria", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetVetoFundbyCriteriaRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sKey As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sValue As String
        
        ''' <summary>
        ''' Only key (0) and value (1); unlike GetVetoByCriteriaRequest, there is no sign member.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Key first, value second, both strings.
        ''' </summary>
        Public Sub New(ByVal v_sKey As String, ByVal v_sValue As String)
            MyBase.New
            ' Me is required for both assignments.
            Me.v_sKey = v_sKey
            Me.v_sValue = v_sValue
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetVetoFundbyCriteriaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetVetoFundbyCriteriaResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetVetoFundbyCriteriaResult As dsCALSAVOCompliance._VetoFundDataTable
        
        ''' <summary>
        ''' Fund vetoes come back as _VetoFundDataTable, the type that UpdateFundVetoRequest sends.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the fund veto table by reference.
        ''' </summary>
        Public Sub New(ByVal GetVetoFundbyCriteriaResult As dsCALSAVOCompliance._VetoFundDataTable)
            MyBase.New
            Me.GetVetoFundbyCriteriaResult = GetVetoFundbyCriteriaResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetVetoStockByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetVetoStockByStockCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strStockCode As String
        
        ''' <summary>
        ''' Stock vetoes by stock code, in member v_strStockCode.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the stock code unchanged.
        ''' </summary>
        Public Sub New(ByVal v_strStockCode As String)
            MyBase.New
            Me.v_strStockCode = v_strStockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetVetoStockByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetVetoStockByStockCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetVetoStockByStockCodeResult As dsCALSAVOCompliance._VetoStockDataTable
        
        ''' <summary>
        ''' Stock vetoes come back as _VetoStockDataTable, shared with the criteria query and with
        ''' UpdateStockVetoRequest.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the returned table by reference.
        ''' </summary>
        Public Sub New(ByVal GetVetoStockByStockCodeResult As dsCALSAVOCompliance._VetoStockDataTable)
            MyBase.New
            Me.GetVetoStockByStockCodeResult = GetVetoStockByStockCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetVetoStockbyCriteria", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetVetoStockbyCriteriaRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sKey As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sValue As String
        
        ''' <summary>
        ''' The key and value pair again, here selecting stock vetoes.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Key, then value. Both are strings, so the order is not checked by the compiler.
        ''' </summary>
        Public Sub New(ByVal v_sKey As String, ByVal v_sValue As String)
            MyBase.New
            ' Me writes into the fields.
            Me.v_sKey = v_sKey
            Me.v_sValue = v_sValue
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetVetoStockbyCriteriaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetVetoStockbyCriteriaResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetVetoStockbyCriteriaResult As dsCALSAVOCompliance._VetoStockDataTable
        
        ''' <summary>
        ''' Same _VetoStockDataTable as the stock-code lookup.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the result table by reference.
        ''' </summary>
        Public Sub New(ByVal GetVetoStockbyCriteriaResult As dsCALSAVOCompliance._VetoStockDataTable)
            MyBase.New
            Me.GetVetoStockbyCriteriaResult = GetVetoStockbyCriteriaResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_ApprovalLimitByUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_ApprovalLimitByUserRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUserID As String
        
        ''' <summary>
        ''' Approval limits by a single user ID string, v_sUserID.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the user ID unchanged.
        ''' </summary>
        Public Sub New(ByVal v_sUserID As String)
            MyBase.New
            Me.v_sUserID = v_sUserID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_ApprovalLimitByUserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_ApprovalLimitByUserResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_Limit_ApprovalLimitByUserResult As dsCALSAVOCompliance._Limit_ApprovalLimitCalsavoDataTable
        
        ''' <summary>
        ''' Approval limits come back as _Limit_ApprovalLimitCalsavoDataTable, shared by all three
        ''' approval-limit queries and by Update_Limit_ApprovalLimitRequest.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the returned table by reference.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_ApprovalLimitByUserResult As dsCALSAVOCompliance._Limit_ApprovalLimitCalsavoDataTable)
            MyBase.New
            Me.Get_Limit_ApprovalLimitByUserResult = Get_Limit_ApprovalLimitByUserResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_ApprovalLimitByUser_CAClass", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_ApprovalLimitByUser_CAClassRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUserID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCAClass As String
        
        ''' <summary>
        ''' User ID (Order 0) and v_sCAClass (Order 1), both nullable strings.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' User ID first, v_sCAClass second. Both are String, so a swap compiles.
        ''' </summary>
        Public Sub New(ByVal v_sUserID As String, ByVal v_sCAClass As String)
            MyBase.New
            ' Me separates field and parameter.
            Me.v_sUserID = v_sUserID
            Me.v_sCAClass = v_sCAClass
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_ApprovalLimitByUser_CAClassResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_ApprovalLimitByUser_CAClassResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_Limit_ApprovalLimitByUser_CAClassResult As dsCALSAVOCompliance._Limit_ApprovalLimitCalsavoDataTable
        
        ''' <summary>
        ''' The same approval-limit table type as the user-only query.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the result table by reference.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_ApprovalLimitByUser_CAClassResult As dsCALSAVOCompliance._Limit_ApprovalLimitCalsavoDataTable)
            MyBase.New
            Me.Get_Limit_ApprovalLimitByUser_CAClassResult = Get_Limit_ApprovalLimitByUser_CAClassResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_ApprovalLimitByUser_CAClass_Company", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_ApprovalLimitByUser_CAClass_CompanyRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUserID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCAClass As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCompanyID As String
        
        ''' <summary>
        ''' The three-key approval-limit query: user ID (0), v_sCAClass (1) and company ID (2).
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' User, v_sCAClass, company. All are strings, so the compiler does not catch reordering.
        ''' </summary>
        Public Sub New(ByVal v_sUserID As String, ByVal v_sCAClass As String, ByVal v_sCompanyID As String)
            MyBase.New
            ' Me targets each field in turn.
            Me.v_sUserID = v_sUserID
            Me.v_sCAClass = v_sCAClass
            Me.v_sCompanyID = v_sCompanyID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_ApprovalLimitByUser_CAClass_CompanyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_ApprovalLimitByUser_CAClass_CompanyResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_Limit_ApprovalLimitByUser_CAClass_CompanyResult As dsCALSAVOCompliance._Limit_ApprovalLimitCalsavoDataTable
        
        ''' <summary>
        ''' Returns the same approval-limit table type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the table reference.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_ApprovalLimitByUser_CAClass_CompanyResult As dsCALSAVOCompliance._Limit_ApprovalLimitCalsavoDataTable)
            MyBase.New
            Me.Get_Limit_ApprovalLimitByUser_CAClass_CompanyResult = Get_Limit_ApprovalLimitByUser_CAClass_CompanyResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_DelegationHstByDELUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_DelegationHstByDELUserRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFromUser As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtBizDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sType As String
        
        ''' <summary>
        ''' From-user (String, 0), business date (Date, 1) and type (String, 2). The date has no nil
        ''' form and defaults to 1 January 0001 on an empty-built request.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The Date sits in the middle, so swapping it with either string fails to compile under
        ''' Option Strict On semantics. In this file Option Strict is Off, so a String in that slot
        ''' is converted at run time and throws if it does not parse as a date.
        ''' </summary>
        Public Sub New(ByVal v_sFromUser As String, ByVal v_dtBizDate As Date, ByVal v_sType As String)
            MyBase.New
            ' Me qualifies each assignment.
            Me.v_sFromUser = v_sFromUser
            ' The business date is copied by value, any time component included.
            Me.v_dtBizDate = v_dtBizDate
            Me.v_sType = v_sType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_DelegationHstByDELUserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_DelegationHstByDELUserResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_Limit_DelegationHstByDELUserResult As DsProRskMo._Limit_DelegationHstDataTable
        
        ''' <summary>
        ''' The result comes from DsProRskMo._Limit_DelegationHstDataTable, not from
        ''' dsCALSAVOCompliance. Its row class declares no typed column properties, so row values
        ''' are read through the base DataRow indexer.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the delegation table by reference.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_DelegationHstByDELUserResult As DsProRskMo._Limit_DelegationHstDataTable)
            MyBase.New
            Me.Get_Limit_DelegationHstByDELUserResult = Get_Limit_DelegationHstByDELUserResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_DelegationHstByExistRecordCheck", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_DelegationHstByExistRecordCheckRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFromUser As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sToUser As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCAClass As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_dtCheckDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCompanyID As String
        
        ''' <summary>
        ''' Six body members in order: from-user (0), to-user (1), type (2), v_sCAClass (3), check
        ''' date (4, Date, no nil form) and company ID (5).
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Five of the six parameters are strings. Only the Date at position five is type-checked,
        ''' so any reordering among the strings, for example from-user and to-user swapped, compiles
        ''' and sends the wrong values.
        ''' </summary>
        Public Sub New(ByVal v_sFromUser As String, ByVal v_sToUser As String, ByVal v_sType As String, ByVal v_sCAClass As String, ByVal v_dtCheckDate As Date, ByVal v_sCompanyID As String)
            MyBase.New
            ' Assignments follow the parameter order. Each needs Me because every parameter
            ' shadows its field.
            Me.v_sFromUser = v_sFromUser
            Me.v_sToUser = v_sToUser
            Me.v_sType = v_sType
            Me.v_sCAClass = v_sCAClass
            ' The check date is copied with its time part. An empty-built request carries 1
            ' January 0001 here.
            Me.v_dtCheckDate = v_dtCheckDate
            Me.v_sCompanyID = v_sCompanyID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_DelegationHstByExistRecordCheckResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_DelegationHstByExistRecordCheckResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_Limit_DelegationHstByExistRecordCheckResult As DsProRskMo._Limit_DelegationHstDataTable
        
        ''' <summary>
        ''' Returns the same DsProRskMo delegation table type as the DELUser query.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the delegation table by reference.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_DelegationHstByExistRecordCheckResult As DsProRskMo._Limit_DelegationHstDataTable)
            MyBase.New
            Me.Get_Limit_DelegationHstByExistRecordCheckResult = Get_Limit_DelegationHstByExistRecordCheckResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_DelegationHstByFromUserCAClassCompanyDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_DelegationHstByFromUserCAClassCompanyDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFromUser As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCAClass As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCompany As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dtStartDate As Date
        
        ''' <summary>
        ''' From-user (0), v_sCAClass (1), company (2) and start date (3, Date). The member is named
        ''' v_sCompany here, not v_sCompanyID.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Three strings, then the Date. Swapping the Date with a string is caught, but swaps among
        ''' the three strings are not.
        ''' </summary>
        Public Sub New(ByVal v_sFromUser As String, ByVal v_sCAClass As String, ByVal v_sCompany As String, ByVal v_dtStartDate As Date)
            MyBase.New
            ' Me on each line writes to the field.
            Me.v_sFromUser = v_sFromUser
            Me.v_sCAClass = v_sCAClass
            Me.v_sCompany = v_sCompany
            ' The start date is copied by value.
            Me.v_dtStartDate = v_dtStartDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_DelegationHstByFromUserCAClassCompanyDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_DelegationHstByFromUserCAClassCompanyDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Get_Limit_DelegationHstByFromUserCAClassCompanyDateResult As Boolean
        
        ''' <summary>
        ''' This query answers with a Boolean rather than a table. An empty-built response reads
        ''' False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the Boolean into the only result member.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_DelegationHstByFromUserCAClassCompanyDateResult As Boolean)
            MyBase.New
            Me.Get_Limit_DelegationHstByFromUserCAClassCompanyDateResult = Get_Limit_DelegationHstByFromUserCAClassCompanyDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_DelegationHstByID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_DelegationHstByIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sID As String
        
        ''' <summary>
        ''' Delegation history by string ID, v_sID.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The ID is stored without conversion.
        ''' </summary>
        Public Sub New(ByVal v_sID As String)
            MyBase.New
            Me.v_sID = v_sID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_DelegationHstByIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_DelegationHstByIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_Limit_DelegationHstByIDResult As DsProRskMo._Limit_DelegationHstDataTable
        
        ''' <summary>
        ''' Returns the DsProRskMo delegation table for one ID.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the returned table by reference.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_DelegationHstByIDResult As DsProRskMo._Limit_DelegationHstDataTable)
            MyBase.New
            Me.Get_Limit_DelegationHstByIDResult = Get_Limit_DelegationHstByIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_DelegationHstByRecUserCAClassCompanyStartDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sToUser As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCAClass As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCompany As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dtStartDate As Date
        
        ''' <summary>
        ''' The receiving-user form: to-user (0), v_sCAClass (1), company (2) and start date (3),
        ''' mirroring the from-user request above.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' To-user, v_sCAClass, company, date. Passing a from-user value here compiles, because
        ''' only the parameter name tells the two requests' intent apart.
        ''' </summary>
        Public Sub New(ByVal v_sToUser As String, ByVal v_sCAClass As String, ByVal v_sCompany As String, ByVal v_dtStartDate As Date)
            MyBase.New
            ' Me directs each assignment to its field.
            Me.v_sToUser = v_sToUser
            Me.v_sCAClass = v_sCAClass
            Me.v_sCompany = v_sCompany
            ' The start date is copied by value, time of day included.
            Me.v_dtStartDate = v_dtStartDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateResult As Double
        
        ''' <summary>
        ''' The answer is a Double. Comparing it with a Decimal amount, such as DelegationAmt in
        ''' DsProRskMo, converts between Double and Decimal, and values like 0.1 do not convert
        ''' exactly.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the Double into the result member.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateResult As Double)
            MyBase.New
            Me.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateResult = Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_DelegationHstByRecUserCAClassDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_DelegationHstByRecUserCAClassDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sToUser As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCAClass As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtDate As Date
        
        ''' <summary>
        ''' To-user (0), v_sCAClass (1) and a Date (2). The Date comes last here, unlike the
        ''' start-date variants, where it is also last but follows a company member.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Two strings and then the Date. A swap between the two strings compiles silently.
        ''' </summary>
        Public Sub New(ByVal v_sToUser As String, ByVal v_sCAClass As String, ByVal v_dtDate As Date)
            MyBase.New
            ' Me picks each field.
            Me.v_sToUser = v_sToUser
            Me.v_sCAClass = v_sCAClass
            ' The date is copied by value.
            Me.v_dtDate = v_dtDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_DelegationHstByRecUserCAClassDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_DelegationHstByRecUserCAClassDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_Limit_DelegationHstByRecUserCAClassDateResult As DsProRskMo._Limit_DelegationHst_UserDataTable
        
        ''' <summary>
        ''' This result is DsProRskMo._Limit_DelegationHst_UserDataTable, the two-column table with
        ''' qCompanyID and DelegationAmt. Its typed getters throw InvalidCastException on DBNull
        ''' values.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the two-column table by reference. Reading it by position uses that table's typed
        ''' Item indexer.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_DelegationHstByRecUserCAClassDateResult As DsProRskMo._Limit_DelegationHst_UserDataTable)
            MyBase.New
            Me.Get_Limit_DelegationHstByRecUserCAClassDateResult = Get_Limit_DelegationHstByRecUserCAClassDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_EmailAlertListCalsavoByAlertType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_EmailAlertListCalsavoByAlertTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAlertType As String
        
        ''' <summary>
        ''' Email alert list by alert type, one string member.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the alert type unchanged.
        ''' </summary>
        Public Sub New(ByVal v_sAlertType As String)
            MyBase.New
            Me.v_sAlertType = v_sAlertType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_EmailAlertListCalsavoByAlertTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_EmailAlertListCalsavoByAlertTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_Limit_EmailAlertListCalsavoByAlertTypeResult As dsCALSAVOCompliance._Limit_EmailAlertListCalsavoDataTable
        
        ''' <summary>
        ''' Alert lists come back as _Limit_EmailAlertListCalsavoDataTable, shared by all three
        ''' alert-list queries and by Update_Limit_EmailAlertListCalsavoRequest.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the alert table by reference.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_EmailAlertListCalsavoByAlertTypeResult As dsCALSAVOCompliance._Limit_EmailAlertListCalsavoDataTable)
            MyBase.New
            Me.Get_Limit_EmailAlertListCalsavoByAlertTypeResult = Get_Limit_EmailAlertListCalsavoByAlertTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_EmailAlertListCalsavoByEmail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_EmailAlertListCalsavoByEmailRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEmail As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAlertType As String
        
        ''' <summary>
        ''' Email (Order 0) and alert type (Order 1), both strings.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Email first, then alert type. A swap compiles because both are String.
        ''' </summary>
        Public Sub New(ByVal v_sEmail As String, ByVal v_sAlertType As String)
            MyBase.New
            ' Me writes each parameter into its field.
            Me.v_sEmail = v_sEmail
            Me.v_sAlertType = v_sAlertType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_EmailAlertListCalsavoByEmailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_EmailAlertListCalsavoByEmailResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_Limit_EmailAlertListCalsavoByEmailResult As dsCALSAVOCompliance._Limit_EmailAlertListCalsavoDataTable
        
        ''' <summary>
        ''' Same alert-list table type as the alert-type query.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the returned table by reference.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_EmailAlertListCalsavoByEmailResult As dsCALSAVOCompliance._Limit_EmailAlertListCalsavoDataTable)
            MyBase.New
            Me.Get_Limit_EmailAlertListCalsavoByEmailResult = Get_Limit_EmailAlertListCalsavoByEmailResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_EmailAlertListCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_EmailAlertListCalsavoRequest
        
        ''' <summary>
        ''' The unfiltered alert-list request has no body members, only the wrapper element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_EmailAlertListCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_EmailAlertListCalsavoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_Limit_EmailAlertListCalsavoResult As dsCALSAVOCompliance._Limit_EmailAlertListCalsavoDataTable
        
        ''' <summary>
        ''' Returns the full alert-list table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the result table by reference.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_EmailAlertListCalsavoResult As dsCALSAVOCompliance._Limit_EmailAlertListCalsavoDataTable)
            MyBase.New
            Me.Get_Limit_EmailAlertListCalsavoResult = Get_Limit_EmailAlertListCalsavoResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_FundGrpAssignCalsavoByFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_FundGrpAssignCalsavoByFundCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' Fund group assignments by fund code.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the fund code unchanged.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_FundGrpAssignCalsavoByFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_FundGrpAssignCalsavoByFundCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_Limit_FundGrpAssignCalsavoByFundCodeResult As dsCALSAVOCompliance._Limit_FundGrpAssignCalsavoDataTable
        
        ''' <summary>
        ''' Assignments come back as _Limit_FundGrpAssignCalsavoDataTable, the type that
        ''' Update_Limit_FundGrpAssignCalsavoRequest sends.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the returned table by reference.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_FundGrpAssignCalsavoByFundCodeResult As dsCALSAVOCompliance._Limit_FundGrpAssignCalsavoDataTable)
            MyBase.New
            Me.Get_Limit_FundGrpAssignCalsavoByFundCodeResult = Get_Limit_FundGrpAssignCalsavoByFundCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_FundGrpAssignCalsavoByFundGrpCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_FundGrpAssignCalsavoByFundGrpCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrpCode As String
        
        ''' <summary>
        ''' Fund group assignments by group code, in member v_sFundGrpCode.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The group code is stored as given.
        ''' </summary>
        Public Sub New(ByVal v_sFundGrpCode As String)
            MyBase.New
            Me.v_sFundGrpCode = v_sFundGrpCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_FundGrpAssignCalsavoByFundGrpCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_FundGrpAssignCalsavoByFundGrpCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_Limit_FundGrpAssignCalsavoByFundGrpCodeResult As dsCALSAVOCompliance._Limit_FundGrpAssignCalsavoDataTable
        
        ''' <summary>
        ''' Same assignment table type as the fund-code query.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the table reference.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_FundGrpAssignCalsavoByFundGrpCodeResult As dsCALSAVOCompliance._Limit_FundGrpAssignCalsavoDataTable)
            MyBase.New
            Me.Get_Limit_FundGrpAssignCalsavoByFundGrpCodeResult = Get_Limit_FundGrpAssignCalsavoByFundGrpCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_FundGrpAssignCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_FundGrpAssignCalsavoRequest
        
        ''' <summary>
        ''' Requests every fund group assignment; there is no body member to set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_FundGrpAssignCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_FundGrpAssignCalsavoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_Limit_FundGrpAssignCalsavoResult As dsCALSAVOCompliance._Limit_FundGrpAssignCalsavoDataTable
        
        ''' <summary>
        ''' Returns the full assignment table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the result by reference.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_FundGrpAssignCalsavoResult As dsCALSAVOCompliance._Limit_FundGrpAssignCalsavoDataTable)
            MyBase.New
            Me.Get_Limit_FundGrpAssignCalsavoResult = Get_Limit_FundGrpAssignCalsavoResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_FundGrpCalsavoByFundGrpCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_FundGrpCalsavoByFundGrpCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrpCode As String
        
        ''' <summary>
        ''' Fund groups by group code.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the group code unchanged.
        ''' </summary>
        Public Sub New(ByVal v_sFundGrpCode As String)
            MyBase.New
            Me.v_sFundGrpCode = v_sFundGrpCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_FundGrpCalsavoByFundGrpCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_FundGrpCalsavoByFundGrpCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_Limit_FundGrpCalsavoByFundGrpCodeResult As dsCALSAVOCompliance._Limit_FundGrpCalsavoDataTable
        
        ''' <summary>
        ''' Fund groups come back as _Limit_FundGrpCalsavoDataTable, a different type from the
        ''' assignment table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the group table by reference.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_FundGrpCalsavoByFundGrpCodeResult As dsCALSAVOCompliance._Limit_FundGrpCalsavoDataTable)
            MyBase.New
            Me.Get_Limit_FundGrpCalsavoByFundGrpCodeResult = Get_Limit_FundGrpCalsavoByFundGrpCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_FundGrpCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_FundGrpCalsavoRequest
        
        ''' <summary>
        ''' The unfiltered fund-group request has no members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_FundGrpCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_FundGrpCalsavoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_Limit_FundGrpCalsavoResult As dsCALSAVOCompliance._Limit_FundGrpCalsavoDataTable
        
        ''' <summary>
        ''' Returns every fund group in the same table type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned table by reference.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_FundGrpCalsavoResult As dsCALSAVOCompliance._Limit_FundGrpCalsavoDataTable)
            MyBase.New
            Me.Get_Limit_FundGrpCalsavoResult = Get_Limit_FundGrpCalsavoResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_PriceLimitByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_PriceLimitByStockCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Price limits by stock code, in member v_sStockCode.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The stock code is stored as passed.
        ''' </summary>
        Public Sub New(ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_PriceLimitByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_PriceLimitByStockCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_Limit_PriceLimitByStockCodeResult As dsCALSAVOCompliance._Limit_PriceLimitCalsavoDataTable
        
        ''' <summary>
        ''' Price limits come back as _Limit_PriceLimitCalsavoDataTable, shared with the unfiltered
        ''' query and with Update_Limit_PriceLimitRequest.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the price-limit table by reference.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_PriceLimitByStockCodeResult As dsCALSAVOCompliance._Limit_PriceLimitCalsavoDataTable)
            MyBase.New
            Me.Get_Limit_PriceLimitByStockCodeResult = Get_Limit_PriceLimitByStockCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_PriceLimit", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_PriceLimitRequest
        
        ''' <summary>
        ''' The unfiltered price-limit request carries no body members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_PriceLimitResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_PriceLimitResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_Limit_PriceLimitResult As dsCALSAVOCompliance._Limit_PriceLimitCalsavoDataTable
        
        ''' <summary>
        ''' Returns all price limits.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the table reference.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_PriceLimitResult As dsCALSAVOCompliance._Limit_PriceLimitCalsavoDataTable)
            MyBase.New
            Me.Get_Limit_PriceLimitResult = Get_Limit_PriceLimitResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_TenorLimitByFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_TenorLimitByFundRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' Tenor limits by fund code, one string member.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the fund code unchanged.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_TenorLimitByFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_TenorLimitByFundResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_Limit_TenorLimitByFundResult As dsCALSAVOCompliance._Limit_TenorLimitCalsavoDataTable
        
        ''' <summary>
        ''' Tenor limits come back as _Limit_TenorLimitCalsavoDataTable, shared by all three tenor
        ''' queries and by Update_Limit_TenorLimitRequest.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the returned table by reference.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_TenorLimitByFundResult As dsCALSAVOCompliance._Limit_TenorLimitCalsavoDataTable)
            MyBase.New
            Me.Get_Limit_TenorLimitByFundResult = Get_Limit_TenorLimitByFundResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_TenorLimitByFund_ProductType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_TenorLimitByFund_ProductTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        ''' <summary>
        ''' Fund code (Order 0) and product type (Order 1), both strings.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code first, product type second. Both are String, so a swap is not caught by the
        ''' compiler.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sProductType As String)
            MyBase.New
            ' Me targets each field.
            Me.v_sFundCode = v_sFundCode
            Me.v_sProductType = v_sProductType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_TenorLimitByFund_ProductTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_TenorLimitByFund_ProductTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_Limit_TenorLimitByFund_ProductTypeResult As dsCALSAVOCompliance._Limit_TenorLimitCalsavoDataTable
        
        ''' <summary>
        ''' Same tenor-limit table as the fund-only query.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the result by reference.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_TenorLimitByFund_ProductTypeResult As dsCALSAVOCompliance._Limit_TenorLimitCalsavoDataTable)
            MyBase.New
            Me.Get_Limit_TenorLimitByFund_ProductTypeResult = Get_Limit_TenorLimitByFund_ProductTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_TenorLimit", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_TenorLimitRequest
        
        ''' <summary>
        ''' The unfiltered tenor-limit request has no members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_TenorLimitResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_TenorLimitResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_Limit_TenorLimitResult As dsCALSAVOCompliance._Limit_TenorLimitCalsavoDataTable
        
        ''' <summary>
        ''' Returns every tenor limit.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the returned table by reference.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_TenorLimitResult As dsCALSAVOCompliance._Limit_TenorLimitCalsavoDataTable)
            MyBase.New
            Me.Get_Limit_TenorLimitResult = Get_Limit_TenorLimitResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_TransactionLimit", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_TransactionLimitRequest
        
        ''' <summary>
        ''' The unfiltered transaction-limit request sends only its wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_TransactionLimitResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_TransactionLimitResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_Limit_TransactionLimitResult As dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable
        
        ''' <summary>
        ''' Transaction limits come back as _Limit_TransactionLimitCalsavoDataTable, shared by all
        ''' transaction-limit queries and by Update_Limit_TransactionLimitRequest.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the transaction-limit table by reference.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_TransactionLimitResult As dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable)
            MyBase.New
            Me.Get_Limit_TransactionLimitResult = Get_Limit_TransactionLimitResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevel", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUserID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sComplianceAssetClass As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_iCheckLevel As Integer
        
        ''' <summary>
        ''' User ID (String, 0), v_sComplianceAssetClass (String, 1) and v_iCheckLevel (Integer, 2).
        ''' The Integer has no nil form, so an empty-built request asks for check level 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The two strings can be swapped without a compile error. The Integer in third place is
        ''' checked by type, although with Option Strict Off a numeric String there is converted at
        ''' run time.
        ''' </summary>
        Public Sub New(ByVal v_sUserID As String, ByVal v_sComplianceAssetClass As String, ByVal v_iCheckLevel As Integer)
            MyBase.New
            ' Me assigns each field from its same-named parameter.
            Me.v_sUserID = v_sUserID
            Me.v_sComplianceAssetClass = v_sComplianceAssetClass
            ' The check level is copied by value.
            Me.v_iCheckLevel = v_iCheckLevel
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelResult As dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable
        
        ''' <summary>
        ''' Returns the same transaction-limit table type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the result by reference.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelResult As dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable)
            MyBase.New
            Me.Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelResult = Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_TransactionLimit_UserComplianceAssetClass", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_TransactionLimit_UserComplianceAssetClassRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUserID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sComplianceAssetClass As String
        
        ''' <summary>
        ''' User ID (0) and v_sComplianceAssetClass (1), without the check level of the request
        ''' above.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' User first, then v_sComplianceAssetClass. Both are String.
        ''' </summary>
        Public Sub New(ByVal v_sUserID As String, ByVal v_sComplianceAssetClass As String)
            MyBase.New
            ' Me distinguishes field from parameter.
            Me.v_sUserID = v_sUserID
            Me.v_sComplianceAssetClass = v_sComplianceAssetClass
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_TransactionLimit_UserComplianceAssetClassResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_TransactionLimit_UserComplianceAssetClassResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_Limit_TransactionLimit_UserComplianceAssetClassResult As dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable
        
        ''' <summary>
        ''' Same transaction-limit table result.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the table by reference.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_TransactionLimit_UserComplianceAssetClassResult As dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable)
            MyBase.New
            Me.Get_Limit_TransactionLimit_UserComplianceAssetClassResult = Get_Limit_TransactionLimit_UserComplianceAssetClassResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_TransactionLimit_UserComplianceAssetClassType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_TransactionLimit_UserComplianceAssetClassTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUserID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sComplianceAssetClass As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sType As String
        
        ''' <summary>
        ''' Adds a type string at Order 2 after user ID and v_sComplianceAssetClass. All three are
        ''' nullable strings.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' User, v_sComplianceAssetClass, type. All are strings, so any reordering compiles.
        ''' </summary>
        Public Sub New(ByVal v_sUserID As String, ByVal v_sComplianceAssetClass As String, ByVal v_sType As String)
            MyBase.New
            ' Me is used on each of the three assignments.
            Me.v_sUserID = v_sUserID
            Me.v_sComplianceAssetClass = v_sComplianceAssetClass
            Me.v_sType = v_sType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_TransactionLimit_UserComplianceAssetClassTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_TransactionLimit_UserComplianceAssetClassTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_Limit_TransactionLimit_UserComplianceAssetClassTypeResult As dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable
        
        ''' <summary>
        ''' Returns the transaction-limit table for user, class and type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the result table by reference.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_TransactionLimit_UserComplianceAssetClassTypeResult As dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable)
            MyBase.New
            Me.Get_Limit_TransactionLimit_UserComplianceAssetClassTypeResult = Get_Limit_TransactionLimit_UserComplianceAssetClassTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_TransactionLimit_User", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_TransactionLimit_UserRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUserID As String
        
        ''' <summary>
        ''' Transaction limits for one user ID.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the user ID unchanged.
        ''' </summary>
        Public Sub New(ByVal v_sUserID As String)
            MyBase.New
            Me.v_sUserID = v_sUserID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_Limit_TransactionLimit_UserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_Limit_TransactionLimit_UserResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_Limit_TransactionLimit_UserResult As dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable
        
        ''' <summary>
        ''' Same transaction-limit table type as the other variants.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the returned table by reference.
        ''' </summary>
        Public Sub New(ByVal Get_Limit_TransactionLimit_UserResult As dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable)
            MyBase.New
            Me.Get_Limit_TransactionLimit_UserResult = Get_Limit_TransactionLimit_UserResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOThresholdTierCalsavoByActiveNoTrigger", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerRequest
        
        ''' <summary>
        ''' The ActiveNoTrigger filter is part of the operation name, not a parameter, so this
        ''' request has no members to set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerResult As dsCALSAVOCompliance.aaDORDAVIOThresholdTierCalsavoDataTable
        
        ''' <summary>
        ''' Threshold tiers come back as aaDORDAVIOThresholdTierCalsavoDataTable, shared by all
        ''' three tier queries and by UpdateaaDORDAVIOThresholdTierCalsavoRequest.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the tier table by reference.
        ''' </summary>
        Public Sub New(ByVal GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerResult As dsCALSAVOCompliance.aaDORDAVIOThresholdTierCalsavoDataTable)
            MyBase.New
            Me.GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerResult = GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOThresholdTierCalsavoByTierID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOThresholdTierCalsavoByTierIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTierID As String
        
        ''' <summary>
        ''' Threshold tiers by a string tier ID, v_sTierID.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the tier ID as given.
        ''' </summary>
        Public Sub New(ByVal v_sTierID As String)
            MyBase.New
            Me.v_sTierID = v_sTierID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOThresholdTierCalsavoByTierIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOThresholdTierCalsavoByTierIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaDORDAVIOThresholdTierCalsavoByTierIDResult As dsCALSAVOCompliance.aaDORDAVIOThresholdTierCalsavoDataTable
        
        ''' <summary>
        ''' Returns the tier table for one tier ID.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the result by reference.
        ''' </summary>
        Public Sub New(ByVal GetaaDORDAVIOThresholdTierCalsavoByTierIDResult As dsCALSAVOCompliance.aaDORDAVIOThresholdTierCalsavoDataTable)
            MyBase.New
            Me.GetaaDORDAVIOThresholdTierCalsavoByTierIDResult = GetaaDORDAVIOThresholdTierCalsavoByTierIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOThresholdTierCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOThresholdTierCalsavoRequest
        
        ''' <summary>
        ''' The unfiltered tier request has no body members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOThresholdTierCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOThresholdTierCalsavoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaDORDAVIOThresholdTierCalsavoResult As dsCALSAVOCompliance.aaDORDAVIOThresholdTierCalsavoDataTable
        
        ''' <summary>
        ''' Returns every threshold tier.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned table by reference.
        ''' </summary>
        Public Sub New(ByVal GetaaDORDAVIOThresholdTierCalsavoResult As dsCALSAVOCompliance.aaDORDAVIOThresholdTierCalsavoDataTable)
            MyBase.New
            Me.GetaaDORDAVIOThresholdTierCalsavoResult = GetaaDORDAVIOThresholdTierCalsavoResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAMLAlgoParam", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAMLAlgoParamRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOCompliance.AML_AlgoParamDataTable
        
        ''' <summary>
        ''' Update requests carry a whole typed table as their single Order 0 member. Built empty,
        ''' v_DT is Nothing and goes out as nil, so the update carries no rows.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's AML_AlgoParamDataTable by reference. Rows changed after this call,
        ''' but before the message is sent, go out with it.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOCompliance.AML_AlgoParamDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAMLAlgoParamResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAMLAlgoParamResponse
        
        ''' <summary>
        ''' The update answers with an empty body. There is no row count or status to read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAMLAttributeCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAMLAttributeCalsavoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOCompliance.AML_AttributeCalsavoDataTable
        
        ''' <summary>
        ''' Sends an AML_AttributeCalsavoDataTable, the same type that the attribute queries return.
        ''' A table read with GetAMLAttributeByAttributeCode can be edited and passed straight back
        ''' here.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the attribute table by reference.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOCompliance.AML_AttributeCalsavoDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAMLAttributeCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAMLAttributeCalsavoResponse
        
        ''' <summary>
        ''' No result members are returned for the attribute update.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAMLBreachAction", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAMLBreachActionRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOCompliance.AML_BreachActionDataTable
        
        ''' <summary>
        ''' Sends an AML_BreachActionDataTable, the type returned by every breach-action query.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the breach-action table by reference.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOCompliance.AML_BreachActionDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAMLBreachActionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAMLBreachActionResponse
        
        ''' <summary>
        ''' The breach-action update returns an empty body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAMLBreachAttachments", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAMLBreachAttachmentsRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOCompliance.AML_BreachAttachmentsDataTable
        
        ''' <summary>
        ''' Sends an AML_BreachAttachmentsDataTable, matching the attachments query result.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the attachments table reference.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOCompliance.AML_BreachAttachmentsDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAMLBreachAttachmentsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAMLBreachAttachmentsResponse
        
        ''' <summary>
        ''' Nothing is returned from the attachments update.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAMLBreachWork", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAMLBreachWorkRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOCompliance.AML_BreachWorkDataTable
        
        ''' <summary>
        ''' Sends an AML_BreachWorkDataTable, the type shared with the breach-work queries.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the breach-work table by reference.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOCompliance.AML_BreachWorkDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAMLBreachWorkResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAMLBreachWorkResponse
        
        ''' <summary>
        ''' The breach-work update returns no members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAMLCompositeRuleDetail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAMLCompositeRuleDetailRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOCompliance.AML_CompositeRuleDetailDataTable
        
        ''' <summary>
        ''' Sends composite rule detail rows as an AML_CompositeRuleDetailDataTable.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the detail table by reference.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOCompliance.AML_CompositeRuleDetailDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAMLCompositeRuleDetailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAMLCompositeRuleDetailResponse
        
        ''' <summary>
        ''' Empty response for the detail update.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAMLCompositeRule", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAMLCompositeRuleRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOCompliance.AML_CompositeRuleDataTable
        
        ''' <summary>
        ''' Sends composite rules as an AML_CompositeRuleDataTable, separate from the detail update
        ''' above.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the rule table by reference.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOCompliance.AML_CompositeRuleDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAMLCompositeRuleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAMLCompositeRuleResponse
        
        ''' <summary>
        ''' The composite rule update returns nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAMLProductGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAMLProductGroupRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOCompliance.AML_ProductGroupCalsavoDataTable
        
        ''' <summary>
        ''' Sends product groups as an AML_ProductGroupCalsavoDataTable.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the product group table by reference.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOCompliance.AML_ProductGroupCalsavoDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAMLProductGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAMLProductGroupResponse
        
        ''' <summary>
        ''' The product group update has an empty body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAMLRule", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAMLRuleRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOCompliance.AML_RuleDataTable
        
        ''' <summary>
        ''' Sends rules as an AML_RuleDataTable, matching the rule queries.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the rule table reference.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOCompliance.AML_RuleDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAMLRuleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAMLRuleResponse
        
        ''' <summary>
        ''' No result comes back from the rule update.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAMLTransactionCodeMapping", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAMLTransactionCodeMappingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As dsCALSAVOCompliance.AML_TransactionCodeMappingDataTable
        
        ''' <summary>
        ''' The table member here is named DT, not v_DT, and that name becomes the element name in
        ''' the body. Renaming the field changes what is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the mapping table by reference in DT.
        ''' </summary>
        Public Sub New(ByVal DT As dsCALSAVOCompliance.AML_TransactionCodeMappingDataTable)
            MyBase.New
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAMLTransactionCodeMappingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAMLTransactionCodeMappingResponse
        
        ''' <summary>
        ''' Empty response for the mapping update.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAML_ClientStatusList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAML_ClientStatusListRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOCompliance.AML_ClientStatusListDataTable
        
        ''' <summary>
        ''' Sends an AML_ClientStatusListDataTable, the same type that GetAML_ClientStatusList
        ''' returns.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the status list table by reference.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOCompliance.AML_ClientStatusListDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAML_ClientStatusListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAML_ClientStatusListResponse
        
        ''' <summary>
        ''' The status list update returns no data.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoDORDAVIOApprovalTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoDORDAVIOApprovalTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As DsProRskMo.FoDORDAVIOApprovalTrnDataTable
        
        ''' <summary>
        ''' Sends a DsProRskMo.FoDORDAVIOApprovalTrnDataTable. Rows for it are made with
        ''' NewFoDORDAVIOApprovalTrnRow and must be added with Rows.Add to be part of the table
        ''' being sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the approval table by reference. Any row still detached from it is not included.
        ''' </summary>
        Public Sub New(ByVal v_DT As DsProRskMo.FoDORDAVIOApprovalTrnDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoDORDAVIOApprovalTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoDORDAVIOApprovalTrnResponse
        
        ''' <summary>
        ''' The approval update returns an empty body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFundVeto", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFundVetoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DTFundVeto As dsCALSAVOCompliance._VetoFundDataTable
        
        ''' <summary>
        ''' The member is v_DTFundVeto, a _VetoFundDataTable, the type returned by
        ''' GetVetoFundbyCriteria.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the fund veto table by reference.
        ''' </summary>
        Public Sub New(ByVal v_DTFundVeto As dsCALSAVOCompliance._VetoFundDataTable)
            MyBase.New
            Me.v_DTFundVeto = v_DTFundVeto
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFundVetoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFundVetoResponse
        
        ''' <summary>
        ''' No result from the fund veto update.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateStockVeto", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateStockVetoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DTStockVeto As dsCALSAVOCompliance._VetoStockDataTable
        
        ''' <summary>
        ''' The member is v_DTStockVeto, a _VetoStockDataTable, shared with both stock veto queries.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the stock veto table by reference.
        ''' </summary>
        Public Sub New(ByVal v_DTStockVeto As dsCALSAVOCompliance._VetoStockDataTable)
            MyBase.New
            Me.v_DTStockVeto = v_DTStockVeto
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateStockVetoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateStockVetoResponse
        
        ''' <summary>
        ''' Empty response for the stock veto update.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_Limit_ApprovalLimit", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_Limit_ApprovalLimitRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOCompliance._Limit_ApprovalLimitCalsavoDataTable
        
        ''' <summary>
        ''' Sends approval limits as a _Limit_ApprovalLimitCalsavoDataTable.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the approval-limit table by reference.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOCompliance._Limit_ApprovalLimitCalsavoDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_Limit_ApprovalLimitResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_Limit_ApprovalLimitResponse
        
        ''' <summary>
        ''' The approval-limit update returns nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_Limit_DelegationHst", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_Limit_DelegationHstRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As DsProRskMo._Limit_DelegationHstDataTable
        
        ''' <summary>
        ''' Sends a DsProRskMo._Limit_DelegationHstDataTable. That table declares no typed columns
        ''' of its own, so its content is whatever columns the caller's table holds.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the delegation table reference.
        ''' </summary>
        Public Sub New(ByVal v_DT As DsProRskMo._Limit_DelegationHstDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_Limit_DelegationHstResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_Limit_DelegationHstResponse
        
        ''' <summary>
        ''' Empty response for the delegation update.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_Limit_EmailAlertListCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_Limit_EmailAlertListCalsavoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOCompliance._Limit_EmailAlertListCalsavoDataTable
        
        ''' <summary>
        ''' Sends the email alert list table, the same type the alert queries return.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the alert table by reference.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOCompliance._Limit_EmailAlertListCalsavoDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_Limit_EmailAlertListCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_Limit_EmailAlertListCalsavoResponse
        
        ''' <summary>
        ''' The alert list update returns no members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_Limit_FundGrpAssignCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_Limit_FundGrpAssignCalsavoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As dsCALSAVOCompliance._Limit_FundGrpAssignCalsavoDataTable
        
        ''' <summary>
        ''' Another member named DT rather than v_DT, here a _Limit_FundGrpAssignCalsavoDataTable.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the assignment table by reference.
        ''' </summary>
        Public Sub New(ByVal DT As dsCALSAVOCompliance._Limit_FundGrpAssignCalsavoDataTable)
            MyBase.New
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_Limit_FundGrpAssignCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_Limit_FundGrpAssignCalsavoResponse
        
        ''' <summary>
        ''' No result from the assignment update.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_Limit_FundGrpCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_Limit_FundGrpCalsavoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As dsCALSAVOCompliance._Limit_FundGrpCalsavoDataTable
        
        ''' <summary>
        ''' A DT member carrying a _Limit_FundGrpCalsavoDataTable.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the fund group table by reference.
        ''' </summary>
        Public Sub New(ByVal DT As dsCALSAVOCompliance._Limit_FundGrpCalsavoDataTable)
            MyBase.New
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_Limit_FundGrpCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_Limit_FundGrpCalsavoResponse
        
        ''' <summary>
        ''' Empty body for the fund group update.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_Limit_FundGrpLimitType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_Limit_FundGrpLimitTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As dsCALSAVOCompliance._Limit_FundGrpLimitTypeDataTable
        
        ''' <summary>
        ''' DT here is a _Limit_FundGrpLimitTypeDataTable, matching the fund group limit-type
        ''' queries.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the table reference.
        ''' </summary>
        Public Sub New(ByVal DT As dsCALSAVOCompliance._Limit_FundGrpLimitTypeDataTable)
            MyBase.New
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_Limit_FundGrpLimitTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_Limit_FundGrpLimitTypeResponse
        
        ''' <summary>
        ''' The fund group limit-type update returns nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_Limit_FundLimitType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_Limit_FundLimitTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As dsCALSAVOCompliance._Limit_FundLimitTypeDataTable
        
        ''' <summary>
        ''' DT is a _Limit_FundLimitTypeDataTable, the fund-level counterpart of the group update.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the fund limit-type table by reference.
        ''' </summary>
        Public Sub New(ByVal DT As dsCALSAVOCompliance._Limit_FundLimitTypeDataTable)
            MyBase.New
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_Limit_FundLimitTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_Limit_FundLimitTypeResponse
        
        ''' <summary>
        ''' Empty response for the fund limit-type update.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_Limit_PriceLimit", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_Limit_PriceLimitRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOCompliance._Limit_PriceLimitCalsavoDataTable
        
        ''' <summary>
        ''' Sends price limits in v_DT as a _Limit_PriceLimitCalsavoDataTable.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the price-limit table by reference.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOCompliance._Limit_PriceLimitCalsavoDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_Limit_PriceLimitResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_Limit_PriceLimitResponse
        
        ''' <summary>
        ''' No result from the price-limit update.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_Limit_StockAttribute", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_Limit_StockAttributeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As dsCALSAVOCompliance._Limit_StockAttributeDataTable
        
        ''' <summary>
        ''' DT carries a _Limit_StockAttributeDataTable. The StockName variant returned by
        ''' GetStockAttributeByLTAttributeStockName is a different type and cannot be assigned here.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the stock attribute table by reference.
        ''' </summary>
        Public Sub New(ByVal DT As dsCALSAVOCompliance._Limit_StockAttributeDataTable)
            MyBase.New
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_Limit_StockAttributeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_Limit_StockAttributeResponse
        
        ''' <summary>
        ''' Empty body for the stock attribute update.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_Limit_TenorLimit", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_Limit_TenorLimitRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOCompliance._Limit_TenorLimitCalsavoDataTable
        
        ''' <summary>
        ''' Sends tenor limits as a _Limit_TenorLimitCalsavoDataTable.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the tenor-limit table reference.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOCompliance._Limit_TenorLimitCalsavoDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_Limit_TenorLimitResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_Limit_TenorLimitResponse
        
        ''' <summary>
        ''' The tenor-limit update returns no members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_Limit_TransactionLimit", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_Limit_TransactionLimitRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable
        
        ''' <summary>
        ''' Sends transaction limits as a _Limit_TransactionLimitCalsavoDataTable, the type every
        ''' transaction-limit query returns.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the transaction-limit table by reference.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_Limit_TransactionLimitResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_Limit_TransactionLimitResponse
        
        ''' <summary>
        ''' No result from the transaction-limit update.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateaaDORDAVIOThresholdTierCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateaaDORDAVIOThresholdTierCalsavoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOCompliance.aaDORDAVIOThresholdTierCalsavoDataTable
        
        ''' <summary>
        ''' Sends threshold tiers as an aaDORDAVIOThresholdTierCalsavoDataTable, matching the tier
        ''' queries.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the tier table by reference. Later edits to that table object are seen through
        ''' v_DT.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOCompliance.aaDORDAVIOThresholdTierCalsavoDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateaaDORDAVIOThresholdTierCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateaaDORDAVIOThresholdTierCalsavoResponse
        
        ''' <summary>
        ''' The tier update answers with an empty body, so the only feedback is that a reply
        ''' arrived.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
End Namespace
