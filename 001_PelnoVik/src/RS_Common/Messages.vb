Namespace RS_Common
    
    ''' <summary>
    ''' Wrapped request message. Its body members are written as child elements of one wrapper
    ''' element named by WrapperName, in the sequence set by each member's Order value. Renaming a
    ''' member, or changing its Order, therefore changes the wire format the receiving side reads.
    ''' DebuggerStepThrough makes the debugger skip over these members when stepping.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddProcessLog", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddProcessLogRequest
        
        ''' <summary>
        ''' Order 0 puts this element first inside the wrapper. IsNullable true means a Nothing
        ''' value is written as an element marked nil rather than left out, so the receiver sees an
        ''' explicit null instead of a missing element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSource As String
        
        ''' <summary>
        ''' Integer is a value type and cannot be Nothing, so there is no IsNullable setting here.
        ''' An instance built with the empty constructor keeps 0 in this field, and 0 is what gets
        ''' sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_iType As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDescription As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProcessID As String
        
        ''' <summary>
        ''' The parameterless constructor lets a serializer create an empty instance and then fill
        ''' the public fields from incoming XML. Every String field starts as Nothing and the
        ''' Integer starts as 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each parameter has the same name as a field, so the Me. qualifier is what routes the
        ''' value into the field. Without it, each line would assign the parameter to itself and
        ''' leave the field unset. Values are stored as given, with no checks for Nothing or empty
        ''' text.
        ''' </summary>
        Public Sub New(ByVal v_sSource As String, ByVal v_iType As Integer, ByVal v_sDescription As String, ByVal v_sProcessID As String)
            MyBase.New
            Me.v_sSource = v_sSource
            Me.v_iType = v_iType
            Me.v_sDescription = v_sDescription
            Me.v_sProcessID = v_sProcessID
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped response with no body members. The reply carries only an empty wrapper element, so
    ''' the caller learns only that the call returned, with no result value and no error text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddProcessLogResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddProcessLogResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request with six string members, all nillable, sent in Order 0 through 5. Any of them may be
    ''' Nothing and is then sent as an explicit nil element rather than dropped.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AuditLogManual", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AuditLogManualRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sActionType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sQuery As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sValue As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTableName As String
        
        ''' <summary>
        ''' The element name on the wire comes from the field name. Renaming v_Username or
        ''' v_IDAddress, even to match the v_s prefix of the other fields, changes the element the
        ''' receiving side looks for.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_IDAddress As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order follows the Order values 0 to 5, so the first argument lands in
        ''' v_sActionType and the last in v_IDAddress. Because all six are strings, swapping two
        ''' arguments compiles cleanly but sends each value under the wrong element.
        ''' </summary>
        Public Sub New(ByVal v_sActionType As String, ByVal v_sQuery As String, ByVal v_sValue As String, ByVal v_sTableName As String, ByVal v_Username As String, ByVal v_IDAddress As String)
            MyBase.New
            Me.v_sActionType = v_sActionType
            Me.v_sQuery = v_sQuery
            Me.v_sValue = v_sValue
            Me.v_sTableName = v_sTableName
            Me.v_Username = v_Username
            Me.v_IDAddress = v_IDAddress
        End Sub
    End Class
    
    ''' <summary>
    ''' Like AddProcessLogResponse, this reply has no body members, so a successful return is the
    ''' only outcome visible to the caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AuditLogManualResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AuditLogManualResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request pairing one name string with an array of strings. The two travel as separate
    ''' elements in Order 0 then 1 inside the wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ExecuteSP", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ExecuteSPRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public strSPName As String
        
        ''' <summary>
        ''' XmlArray writes one outer element with a child element per item, in array order.
        ''' IsNullable true applies to the outer element. A Nothing array is sent as nil, while a
        ''' zero-length array is sent as an empty outer element, so the two cases stay distinct on
        ''' the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public sqlCMD() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter sqlCMD() shadows the field of the same name, which is why Me. is used when
        ''' storing it.
        ''' </summary>
        Public Sub New(ByVal strSPName As String, ByVal sqlCMD() As String)
            MyBase.New
            Me.strSPName = strSPName
            ' Assigning an array copies the reference, not the items. Changing an element of the
            ' caller's array after construction, and before the message is sent, changes what is
            ' sent.
            Me.sqlCMD = sqlCMD
        End Sub
    End Class
    
    ''' <summary>
    ''' Response whose single body member is a whole DataSet, so the reply can hold any number of
    ''' tables, or none.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ExecuteSPResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ExecuteSPResponse
        
        ''' <summary>
        ''' The DataSet is nillable, so the reply can carry nil and the field then reads as Nothing.
        ''' Code reading Tables from it needs a Nothing check first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ExecuteSPResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given DataSet reference as is; an instance made with the empty constructor
        ''' leaves ExecuteSPResult as Nothing.
        ''' </summary>
        Public Sub New(ByVal ExecuteSPResult As System.Data.DataSet)
            MyBase.New
            Me.ExecuteSPResult = ExecuteSPResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The only member of this request is the error string. The same field name, r_sErrMsg, also
    ''' appears on the matching response, which makes it an in-and-out value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateBPAM_IncFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GenerateBPAM_IncFileRequest
        
        ''' <summary>
        ''' The string goes out with the call, and a value for the same name comes back in
        ''' GenerateBPAM_IncFileResponse. The field on this request object is not updated by the
        ''' reply, so returned text must be read from the response instance.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal r_sErrMsg As String)
            MyBase.New
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply with a Boolean result at Order 0 followed by the echoed error string at Order 1. Both
    ''' ordering and names have to match what the sending side writes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateBPAM_IncFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GenerateBPAM_IncFileResponse
        
        ''' <summary>
        ''' Boolean has no nil form. An instance built with the empty constructor holds False, which
        ''' cannot be told apart from a real False result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GenerateBPAM_IncFileResult As Boolean
        
        ''' <summary>
        ''' Second half of the in-and-out error string that the request also carries; it may come
        ''' back Nothing, since it is nillable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Positional arguments go result first, then error text, mirroring the Order values.
        ''' </summary>
        Public Sub New(ByVal GenerateBPAM_IncFileResult As Boolean, ByVal r_sErrMsg As String)
            MyBase.New
            Me.GenerateBPAM_IncFileResult = GenerateBPAM_IncFileResult
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Request carrying a business date plus the in-and-out error string.
    ''' GenerateINJWTD_IncFileRequest and GenerateNAV_IncFileRequest have the same field layout.
    ''' They are still distinct because their WrapperName values differ, so one cannot be sent in
    ''' place of another.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateConsolidatedZALRORENFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GenerateConsolidatedZALRORENFileRequest
        
        ''' <summary>
        ''' Date is a value type and cannot be Nothing. A caller that never sets this field sends
        ''' the Date type's default value rather than an empty or nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBizDate As Date
        
        ''' <summary>
        ''' Also present on GenerateConsolidatedZALRORENFileResponse, so this string travels out
        ''' with the request and back with the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The date comes first and the error string second, matching Order 0 and 1.
        ''' </summary>
        Public Sub New(ByVal v_dtBizDate As Date, ByVal r_sErrMsg As String)
            MyBase.New
            Me.v_dtBizDate = v_dtBizDate
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply pairing a Boolean outcome with the returned error string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateConsolidatedZALRORENFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GenerateConsolidatedZALRORENFileResponse
        
        ''' <summary>
        ''' Holds False when the instance is created through the parameterless constructor, so a
        ''' reply missing this element would read as a failure.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GenerateConsolidatedZALRORENFileResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each argument has the same name as its field, so Me. is needed for the assignments to
        ''' reach the fields.
        ''' </summary>
        Public Sub New(ByVal GenerateConsolidatedZALRORENFileResult As Boolean, ByVal r_sErrMsg As String)
            MyBase.New
            Me.GenerateConsolidatedZALRORENFileResult = GenerateConsolidatedZALRORENFileResult
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Same field layout as the ZALROREN and NAV requests: a date at Order 0 and the error string
    ''' at Order 1, under its own wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateINJWTD_IncFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GenerateINJWTD_IncFileRequest
        
        ''' <summary>
        ''' Non-nullable date. Its default value is sent if the field is left unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBizDate As Date
        
        ''' <summary>
        ''' Matched by the field of the same name on GenerateINJWTD_IncFileResponse, so this text
        ''' goes out and a value comes back there.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_dtBizDate As Date, ByVal r_sErrMsg As String)
            MyBase.New
            Me.v_dtBizDate = v_dtBizDate
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the INJWTD operation: the Boolean result first, then the returned error string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateINJWTD_IncFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GenerateINJWTD_IncFileResponse
        
        ''' <summary>
        ''' The Boolean result has no nil form and defaults to False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GenerateINJWTD_IncFileResult As Boolean
        
        ''' <summary>
        ''' Read this, not the request's copy, to get the error text the reply returns.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GenerateINJWTD_IncFileResult As Boolean, ByVal r_sErrMsg As String)
            MyBase.New
            Me.GenerateINJWTD_IncFileResult = GenerateINJWTD_IncFileResult
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the NAV operation with the same date-plus-error-string layout as its two sibling
    ''' Generate requests above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateNAV_IncFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GenerateNAV_IncFileRequest
        
        ''' <summary>
        ''' An unset Date field still gets sent, with the type's default value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBizDate As Date
        
        ''' <summary>
        ''' In-and-out error string, paired with r_sErrMsg on GenerateNAV_IncFileResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_dtBizDate As Date, ByVal r_sErrMsg As String)
            MyBase.New
            Me.v_dtBizDate = v_dtBizDate
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply with the Boolean result at Order 0 and the returned error text at Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateNAV_IncFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GenerateNAV_IncFileResponse
        
        ''' <summary>
        ''' Defaults to False, so an empty instance reads as an unsuccessful result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GenerateNAV_IncFileResult As Boolean
        
        ''' <summary>
        ''' Nillable, so the returned text may be Nothing as well as empty, and both cases need
        ''' handling.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GenerateNAV_IncFileResult As Boolean, ByVal r_sErrMsg As String)
            MyBase.New
            Me.GenerateNAV_IncFileResult = GenerateNAV_IncFileResult
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Request with a single date member. The parameterless constructor leaves that date at its
    ''' type default, which is then sent as a real value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAuditLogLastAladdinExportPOS", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAuditLogLastAladdinExportPOSRequest
        
        ''' <summary>
        ''' Value-type member with no IsNullable setting, because a Date cannot be written as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtStartDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_dtStartDate As Date)
            MyBase.New
            Me.v_dtStartDate = v_dtStartDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Response returning one typed DataTable from dsCALSAVOGeneral rather than a general DataSet.
    ''' Its type is shared with the other two GetAuditLogLast responses.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAuditLogLastAladdinExportPOSResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAuditLogLastAladdinExportPOSResponse
        
        ''' <summary>
        ''' Nillable, so the table may arrive as Nothing. Code reading Rows from it should check for
        ''' Nothing first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAuditLogLastAladdinExportPOSResult As dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAuditLogLastAladdinExportPOSResult As dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable)
            MyBase.New
            Me.GetAuditLogLastAladdinExportPOSResult = GetAuditLogLastAladdinExportPOSResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request with a product type string at Order 0 and a start date at Order 1. The constructor
    ''' takes them in that same sequence.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAuditLogLastBloombergImport", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAuditLogLastBloombergImportRequest
        
        ''' <summary>
        ''' A string member, so it can be Nothing and is then sent as an explicit nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        ''' <summary>
        ''' The date has no nil form; the default Date value is sent when it is left unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtStartDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sProductType As String, ByVal v_dtStartDate As Date)
            MyBase.New
            Me.v_sProductType = v_sProductType
            Me.v_dtStartDate = v_dtStartDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns the same typed DataTable class as the other GetAuditLogLast replies, so code
    ''' handling one reply's table can handle the others.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAuditLogLastBloombergImportResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAuditLogLastBloombergImportResponse
        
        ''' <summary>
        ''' May be Nothing when the reply carries a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAuditLogLastBloombergImportResult As dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAuditLogLastBloombergImportResult As dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable)
            MyBase.New
            Me.GetAuditLogLastBloombergImportResult = GetAuditLogLastBloombergImportResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Same single-date layout as GetAuditLogLastAladdinExportPOSRequest, told apart only by its
    ''' wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAuditLogLastCyberBOS", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAuditLogLastCyberBOSRequest
        
        ''' <summary>
        ''' The start date is sent as a value even when never assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtStartDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_dtStartDate As Date)
            MyBase.New
            Me.v_dtStartDate = v_dtStartDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply carrying the audit-log table for this request, in the dsCALSAVOGeneral typed form.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAuditLogLastCyberBOSResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAuditLogLastCyberBOSResponse
        
        ''' <summary>
        ''' Nillable typed table; Nothing when the reply sends nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAuditLogLastCyberBOSResult As dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAuditLogLastCyberBOSResult As dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable)
            MyBase.New
            Me.GetAuditLogLastCyberBOSResult = GetAuditLogLastCyberBOSResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request holding one string field named connect. It is sent as a nil element when Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetString", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStringRequest
        
        ''' <summary>
        ''' Passed through unchanged by both constructors. No content or format is checked here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public connect As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal connect As String)
            MyBase.New
            Me.connect = connect
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply with one nillable string result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStringResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStringResponse
        
        ''' <summary>
        ''' Reads as Nothing either when the reply sends nil or when the instance came from the
        ''' empty constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStringResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetStringResult As String)
            MyBase.New
            Me.GetStringResult = GetStringResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request with three members in Order 0 to 2: product type, business date and error string.
    ''' The error string uses a v_ prefix but also appears on ImportTranXMLResponse, so it travels
    ''' both ways.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportTranXML", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportTranXMLRequest
        
        ''' <summary>
        ''' A nillable string, sent as nil when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        ''' <summary>
        ''' Non-nullable Date sitting between two strings. Its position at Order 1 is part of the
        ''' wire layout.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtBizDate As Date
        
        ''' <summary>
        ''' Despite the v_ prefix, this value comes back under the same name in
        ''' ImportTranXMLResponse, and the request's field is not changed by the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order matches Order 0, 1 and 2, so the date must be the middle argument.
        ''' </summary>
        Public Sub New(ByVal v_sProductType As String, ByVal v_dtBizDate As Date, ByVal v_sErrMsg As String)
            MyBase.New
            Me.v_sProductType = v_sProductType
            Me.v_dtBizDate = v_dtBizDate
            Me.v_sErrMsg = v_sErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply with a Boolean result and the returned error text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportTranXMLResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportTranXMLResponse
        
        ''' <summary>
        ''' The Boolean has no nil form; it is False on an instance made with the empty constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ImportTranXMLResult As Boolean
        
        ''' <summary>
        ''' Same name as the request's field, carrying the error text back to the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ImportTranXMLResult As Boolean, ByVal v_sErrMsg As String)
            MyBase.New
            Me.ImportTranXMLResult = ImportTranXMLResult
            Me.v_sErrMsg = v_sErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Request pairing a SQL string with an in-and-out error string. The reply, RunActionResponse,
    ''' carries only the error string back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RunAction", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RunActionRequest
        
        ''' <summary>
        ''' Sent as given, as a nillable string element; this class applies no escaping, trimming or
        ''' other changes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public SQL As String
        
        ''' <summary>
        ''' Paired with r_ErrMsg on RunActionResponse, so text goes out here and a value returns
        ''' there.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_ErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SQL As String, ByVal r_ErrMsg As String)
            MyBase.New
            Me.SQL = SQL
            Me.r_ErrMsg = r_ErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply with no Boolean or count. The returned error string is the only result the caller
    ''' receives.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RunActionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RunActionResponse
        
        ''' <summary>
        ''' Nillable, so the caller has to handle Nothing as well as empty or filled text when
        ''' judging the outcome.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_ErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal r_ErrMsg As String)
            MyBase.New
            Me.r_ErrMsg = r_ErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Request holding only a SQL string, with no error string in either direction. A problem
    ''' cannot be reported in-band through this pair of messages.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RunQuery", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RunQueryRequest
        
        ''' <summary>
        ''' Nillable string, sent as nil when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public SQL As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SQL As String)
            MyBase.New
            Me.SQL = SQL
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply carrying the query result as a DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RunQueryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RunQueryResponse
        
        ''' <summary>
        ''' Nothing when the reply sends nil. Callers should check for Nothing before reading
        ''' Tables.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public RunQueryResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal RunQueryResult As System.Data.DataSet)
            MyBase.New
            Me.RunQueryResult = RunQueryResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Fault type handled by the data contract serializer, unlike the message classes above. Its
    ''' wire name and namespace come from the DataContract attribute, not from the class name. It is
    ''' also marked Serializable, so the same fields take part in runtime serialization too.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class ServiceFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps the extension data out of runtime serialization. It is still kept
        ''' for data contract round trips through the ExtensionData property.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets runtime deserialization accept data that lacks this field, leaving it
        ''' Nothing instead of failing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MessageTextField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StackTraceTextField As String
        
        ''' <summary>
        ''' Implements IExtensibleDataObject. The data contract serializer stores here any incoming
        ''' members it cannot map to MessageText or StackTraceText, and writes them back when the
        ''' object is serialized again, so unknown members survive a round trip. Browsable false
        ''' hides it from property grids.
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
        ''' DataMember sits on the property, not the field. The data contract serializer therefore
        ''' reads and writes through this getter and setter, and the setter's change check runs
        ''' during deserialization.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MessageText() As String
            Get
                Return Me.MessageTextField
            End Get
            Set
                ' ReferenceEquals compares instances, not text. Assigning a different string
                ' object that holds the same characters still stores it and raises
                ' PropertyChanged. Assigning the same instance, or Nothing when the field is
                ' already Nothing, does neither.
                If (Object.ReferenceEquals(Me.MessageTextField, value) <> true) Then
                    Me.MessageTextField = value
                    ' The property name is passed as a literal. Renaming the property without
                    ' changing this string makes listeners watching the new name miss the
                    ' notification.
                    Me.RaisePropertyChanged("MessageText")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StackTraceText() As String
            Get
                Return Me.StackTraceTextField
            End Get
            Set
                ' Same instance-based check as MessageText: only a different string object counts
                ' as a change.
                If (Object.ReferenceEquals(Me.StackTraceTextField, value) <> true) Then
                    Me.StackTraceTextField = value
                    ' The literal must match the property name for listeners to match the
                    ' notification.
                    Me.RaisePropertyChanged("StackTraceText")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged. Only the two data member setters raise it, and only
        ''' when the stored reference changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise notifications for its own properties through the
        ''' same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent with no handlers attached does nothing, so calling this
            ' before anyone subscribes is harmless. The sender passed is always this instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
