' Defines the request and reply message shapes for a set of SOAP service operations, with one
' wrapped message class per direction. Each class is sent as a single element named after its
' operation, and its public fields are the child elements, placed by their Order values. A caller
' fills a request class, sends it, and reads the matching response class back. Fields prefixed r_
' appear in both halves of a pair, so a value goes out in the request and the value to use
' afterwards is read from the response. Fields prefixed v_, and the few with no prefix, exist only
' in the request. The classes hold no logic and share no state.
Option Strict On
Option Explicit On

Imports System.Data

Namespace RS_Processing
    
    ''' <summary>
    ''' UTFTranProcessing request with thirteen body members. The four r_ members reappear in
    ''' UTFTranProcessingResponse at Orders 0 to 3, so a caller who wants the counts and message
    ''' after the call must read them from the response object, not from this one.
    ''' DebuggerStepThrough makes the debugger step over this class's constructors. EditorBrowsable
    ''' Advanced hides the type from IntelliSense unless advanced members are shown.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UTFTranProcessing", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UTFTranProcessingRequest
        
        ''' <summary>
        ''' Order fixes this member's position inside the wrapper element, and the element name is
        ''' the field name. Renumbering or renaming a field therefore changes the XML the service
        ''' receives, even though the VB code still compiles.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_iCycle As Integer
        
        ''' <summary>
        ''' This Integer, like the other two counts, is always written; if the caller never sets it,
        ''' it goes out as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public r_iPend As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public r_iDone As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public r_iFailed As Integer
        
        ''' <summary>
        ''' IsNullable True matters when the message is formatted by XmlSerializer: a Nothing string
        ''' is then written as an element marked nil instead of being left out, so the element at
        ''' Order 4 is still present. Integer, Date and Boolean members carry no such flag because
        ''' they cannot be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMsg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUTFlag As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUTFProcessGrp As String
        
        ''' <summary>
        ''' A Date cannot be Nothing, so a v_dtValueDate that is never set is sent as Date.MinValue
        ''' rather than omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public v_dtValueDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCoID As String
        
        ''' <summary>
        ''' v_sExtraCondition is the last member at Order 12. A member added later needs Order 13 or
        ''' above so that the existing positions stay where they are.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExtraCondition As String
        
        ''' <summary>
        ''' The parameterless constructor leaves every field at its default: 0, Nothing or
        ''' Date.MinValue. Callers can then set only the fields they need.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow Orders 0 to 12 and share the field names, so each assignment needs
        ''' Me. to reach the field; without it the parameter would be assigned to itself and the
        ''' field would keep its default. Example: New(3, 0, 0, 0, Nothing, ...) sends v_iCycle 3,
        ''' three zero counts and r_sMsg as a nil element.
        ''' </summary>
        Public Sub New(ByVal v_iCycle As Integer, ByVal r_iPend As Integer, ByVal r_iDone As Integer, ByVal r_iFailed As Integer, ByVal r_sMsg As String, ByVal v_sUTFlag As String, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sUTFProcessGrp As String, ByVal v_dtValueDate As Date, ByVal v_sFundCoID As String, ByVal v_sExtraCondition As String)
            MyBase.New
            Me.v_iCycle = v_iCycle
            Me.r_iPend = r_iPend
            Me.r_iDone = r_iDone
            Me.r_iFailed = r_iFailed
            Me.r_sMsg = r_sMsg
            Me.v_sUTFlag = v_sUTFlag
            Me.v_sTrnCode = v_sTrnCode
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            Me.v_sUTFProcessGrp = v_sUTFProcessGrp
            Me.v_dtValueDate = v_dtValueDate
            Me.v_sFundCoID = v_sFundCoID
            Me.v_sExtraCondition = v_sExtraCondition
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to UTFTranProcessing. Only the four r_ members come back, in the same relative order
    ''' as in the request, and none of the v_ inputs are echoed. There is no separate result
    ''' element, so the outcome has to be read from these members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UTFTranProcessingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UTFTranProcessingResponse
        
        ''' <summary>
        ''' Order numbering restarts at 0 in each message class because positions apply within one
        ''' wrapper element. That is why r_iPend is 0 here but 1 in the request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public r_iPend As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public r_iDone As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public r_iFailed As Integer
        
        ''' <summary>
        ''' Nillable, so a caller must handle Nothing in r_sMsg after the call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the four members in Order sequence. For example, New(2, 5, 1, Nothing) gives
        ''' r_iPend 2, r_iDone 5, r_iFailed 1 and a nil r_sMsg.
        ''' </summary>
        Public Sub New(ByVal r_iPend As Integer, ByVal r_iDone As Integer, ByVal r_iFailed As Integer, ByVal r_sMsg As String)
            MyBase.New
            Me.r_iPend = r_iPend
            Me.r_iDone = r_iDone
            Me.r_iFailed = r_iFailed
            Me.r_sMsg = r_sMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for ImportMIDENOCustodianTxtByCycle. It sends a cycle number, and r_sUploadInfo comes
    ''' back changed in the response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportMIDENOCustodianTxtByCycle", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportMIDENOCustodianTxtByCycleRequest
        
        ''' <summary>
        ''' The cycle is a plain Integer; with the parameterless constructor it is sent as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_iCycle As Integer
        
        ''' <summary>
        ''' r_sUploadInfo is the only string going out. It is also the second member of the
        ''' response, after the operation's string result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sUploadInfo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parameters share their field names, hence the Me. qualifiers below.
        ''' </summary>
        Public Sub New(ByVal v_iCycle As Integer, ByVal r_sUploadInfo As String)
            MyBase.New
            Me.v_iCycle = v_iCycle
            Me.r_sUploadInfo = r_sUploadInfo
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply carries two strings: the operation's return value at Order 0 and the returned
    ''' r_sUploadInfo at Order 1. Both are nillable, so either can arrive as Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportMIDENOCustodianTxtByCycleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportMIDENOCustodianTxtByCycleResponse
        
        ''' <summary>
        ''' The return value has its own element, placed first and named after the operation with
        ''' Result appended, so it never shares an element with the returned r_sUploadInfo.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ImportMIDENOCustodianTxtByCycleResult As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sUploadInfo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order is result first, then r_sUploadInfo, matching Orders 0 and 1; both are
        ''' strings, so swapping them compiles without warning.
        ''' </summary>
        Public Sub New(ByVal ImportMIDENOCustodianTxtByCycleResult As String, ByVal r_sUploadInfo As String)
            MyBase.New
            Me.ImportMIDENOCustodianTxtByCycleResult = ImportMIDENOCustodianTxtByCycleResult
            Me.r_sUploadInfo = r_sUploadInfo
        End Sub
    End Class
    
    ''' <summary>
    ''' The ProcessP2PTransaction request carries a whole DataTable plus three r_ strings, which the
    ''' response returns again at Orders 0 to 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProcessP2PTransaction", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ProcessP2PTransactionRequest
        
        ''' <summary>
        ''' The DataTable is written through its own XML serialization, which includes its schema,
        ''' so the columns travel with the rows. A table with no TableName cannot be serialized, so
        ''' the send fails on the client. IsNullable lets a Nothing table go out as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As Global.System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMsg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sStatus As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sTrnID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's DataTable reference; assigning a reference type does not copy the
        ''' table. Rows added after this constructor runs but before the message is sent are
        ''' therefore included.
        ''' </summary>
        Public Sub New(ByVal v_DT As Global.System.Data.DataTable, ByVal r_sMsg As String, ByVal r_sStatus As String, ByVal r_sTrnID As String)
            MyBase.New
            Me.v_DT = v_DT
            Me.r_sMsg = r_sMsg
            Me.r_sStatus = r_sStatus
            Me.r_sTrnID = r_sTrnID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to ProcessP2PTransaction. The DataTable is not part of the reply; only r_sMsg,
    ''' r_sStatus and r_sTrnID come back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProcessP2PTransactionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ProcessP2PTransactionResponse
        
        ''' <summary>
        ''' Order 0 here, while the same member is Order 1 in the request, because the table no
        ''' longer takes the first position.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMsg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sStatus As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sTrnID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments follow Orders 0 to 2. All three are strings, so swapping r_sStatus and
        ''' r_sTrnID in a call compiles silently and sends the values under the wrong elements.
        ''' </summary>
        Public Sub New(ByVal r_sMsg As String, ByVal r_sStatus As String, ByVal r_sTrnID As String)
            MyBase.New
            Me.r_sMsg = r_sMsg
            Me.r_sStatus = r_sStatus
            Me.r_sTrnID = r_sTrnID
        End Sub
    End Class
    
    ''' <summary>
    ''' ExecFunction request with ten members that mix inputs and r_ strings. The v_ members and
    ''' bSkip travel one way only. r_sRtnMesg, r_sRtnErr, r_sRtnWarning and r_sSODEODExp reappear in
    ''' ExecFunctionResponse after its Boolean result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ExecFunction", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ExecFunctionRequest
        
        ''' <summary>
        ''' The function name is text and nillable, so Nothing is sent as a nil element rather than
        ''' rejected on the client.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFunctionName As String
        
        ''' <summary>
        ''' v_iCycle comes second here, while most other requests in this namespace put their cycle
        ''' member at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_iCycle As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sRtnMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sRtnErr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sRtnWarning As String
        
        ''' <summary>
        ''' bSkip has no v_ or r_ prefix but behaves like the v_ members: it is absent from the
        ''' response, and False is sent when it is not set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public bSkip As Boolean
        
        ''' <summary>
        ''' A Boolean input that is never echoed back; it defaults to False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public v_bCheckUpdSeq As Boolean
        
        ''' <summary>
        ''' An Integer rather than a Boolean, so values other than 0 and 1 can be sent; 0 goes out
        ''' when it is not set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public v_iAdHocSODEODFlag As Integer
        
        ''' <summary>
        ''' The only r_ member placed after the inputs, at Order 8. It becomes Order 4 in the
        ''' response.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sSODEODExp As String
        
        ''' <summary>
        ''' The last member, at Order 9.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public v_bSkipPriceUpload As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the ten members in Order sequence. Boolean parameters sit in the sixth, seventh
        ''' and tenth positions, so a positional call can put them in the wrong order without a
        ''' compile error; named arguments such as v_bSkipPriceUpload:=True avoid this.
        ''' </summary>
        Public Sub New(ByVal v_sFunctionName As String, ByVal v_iCycle As Integer, ByVal r_sRtnMesg As String, ByVal r_sRtnErr As String, ByVal r_sRtnWarning As String, ByVal bSkip As Boolean, ByVal v_bCheckUpdSeq As Boolean, ByVal v_iAdHocSODEODFlag As Integer, ByVal r_sSODEODExp As String, ByVal v_bSkipPriceUpload As Boolean)
            MyBase.New
            Me.v_sFunctionName = v_sFunctionName
            Me.v_iCycle = v_iCycle
            Me.r_sRtnMesg = r_sRtnMesg
            Me.r_sRtnErr = r_sRtnErr
            Me.r_sRtnWarning = r_sRtnWarning
            Me.bSkip = bSkip
            Me.v_bCheckUpdSeq = v_bCheckUpdSeq
            Me.v_iAdHocSODEODFlag = v_iAdHocSODEODFlag
            Me.r_sSODEODExp = r_sSODEODExp
            Me.v_bSkipPriceUpload = v_bSkipPriceUpload
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to ExecFunction. The Boolean result comes first, then the four r_ strings in the same
    ''' relative order as in the request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ExecFunctionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ExecFunctionResponse
        
        ''' <summary>
        ''' If this element is missing from a reply, the field keeps its default of False, so False
        ''' alone does not separate a negative result from an absent one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ExecFunctionResult As Boolean
        
        ''' <summary>
        ''' The return message, error and warning have separate elements, so a caller can receive
        ''' all three at once.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sRtnMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sRtnErr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sRtnWarning As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sSODEODExp As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result comes first, then the four strings in Order sequence.
        ''' </summary>
        Public Sub New(ByVal ExecFunctionResult As Boolean, ByVal r_sRtnMesg As String, ByVal r_sRtnErr As String, ByVal r_sRtnWarning As String, ByVal r_sSODEODExp As String)
            MyBase.New
            Me.ExecFunctionResult = ExecFunctionResult
            Me.r_sRtnMesg = r_sRtnMesg
            Me.r_sRtnErr = r_sRtnErr
            Me.r_sRtnWarning = r_sRtnWarning
            Me.r_sSODEODExp = r_sSODEODExp
        End Sub
    End Class
    
    ''' <summary>
    ''' UpdateSODEOD request. Its two members have no v_ or r_ prefix, and their element names are
    ''' exactly strFunction and iCycle.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSODEOD", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateSODEODRequest
        
        ''' <summary>
        ''' Nillable text; Nothing goes out as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public strFunction As String
        
        ''' <summary>
        ''' Sent as 0 when it is not set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iCycle As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal strFunction As String, ByVal iCycle As Integer)
            MyBase.New
            Me.strFunction = strFunction
            Me.iCycle = iCycle
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply has no body members, so its wrapper element is empty. A caller learns only that
    ''' the call completed, with no result or message text.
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
    ''' AdhocPriceUpload request. The cycle and price date go out, and r_sRtnMesg and r_sRtnErr come
    ''' back in AdhocPriceUploadResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AdhocPriceUpload", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AdhocPriceUploadRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_iCycle As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sRtnMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sRtnErr As String
        
        ''' <summary>
        ''' The date sits last, at Order 3, after the strings. In UploadPriceDPRequest, dtPriceDate
        ''' comes right after the cycle at Order 1, so positional constructor calls cannot be
        ''' swapped between the two classes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtPriceDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow Orders 0 to 3, with the date last.
        ''' </summary>
        Public Sub New(ByVal v_iCycle As Integer, ByVal r_sRtnMesg As String, ByVal r_sRtnErr As String, ByVal v_dtPriceDate As Date)
            MyBase.New
            Me.v_iCycle = v_iCycle
            Me.r_sRtnMesg = r_sRtnMesg
            Me.r_sRtnErr = r_sRtnErr
            Me.v_dtPriceDate = v_dtPriceDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to AdhocPriceUpload. Only the two r_ strings come back; the cycle and date are not
    ''' echoed.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AdhocPriceUploadResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AdhocPriceUploadResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sRtnMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sRtnErr As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal r_sRtnMesg As String, ByVal r_sRtnErr As String)
            MyBase.New
            Me.r_sRtnMesg = r_sRtnMesg
            Me.r_sRtnErr = r_sRtnErr
        End Sub
    End Class
    
    ''' <summary>
    ''' The AdhocUploadIndex request has no v_ inputs. Its only members are the two r_ strings,
    ''' which the response returns, so the service receives nothing but their current values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AdhocUploadIndex", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AdhocUploadIndexRequest
        
        ''' <summary>
        ''' r_sMesg comes first and r_sErrMesg second, matching the response.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parameters are strings in Order sequence, so a swap compiles silently.
        ''' </summary>
        Public Sub New(ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply has the same two members in the same order as its request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AdhocUploadIndexResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AdhocUploadIndexResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same parameter order as the request constructor, so values can be passed across
        ''' directly.
        ''' </summary>
        Public Sub New(ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for UploadPriceOBLARIOTranProc. The process date is the only input.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadPriceOBLARIOTranProc", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UploadPriceOBLARIOTranProcRequest
        
        ''' <summary>
        ''' The process date is always written because a Date cannot be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public dtProcessDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        ''' <summary>
        ''' The response uses the same spelling, r_sErrMsg, so this pair is consistent within itself
        ''' even though other upload pairs differ.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow Orders 0 to 2, with the date first.
        ''' </summary>
        Public Sub New(ByVal dtProcessDate As Date, ByVal r_sMesg As String, ByVal r_sErrMsg As String)
            MyBase.New
            Me.dtProcessDate = dtProcessDate
            Me.r_sMesg = r_sMesg
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to UploadPriceOBLARIOTranProc. Only the message and error strings return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadPriceOBLARIOTranProcResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UploadPriceOBLARIOTranProcResponse
        
        ''' <summary>
        ''' Order 0 here, while the same member is Order 1 in the request, because the date is not
        ''' echoed.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal r_sMesg As String, ByVal r_sErrMsg As String)
            MyBase.New
            Me.r_sMesg = r_sMesg
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' The UploadPriceDP request combines a cycle and a price date with an r_sMesg and r_sErrMesg
    ''' pair.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadPriceDP", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UploadPriceDPRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_iCycle As Integer
        
        ''' <summary>
        ''' The price date follows the cycle directly at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public dtPriceDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Example: New(1, d, Nothing, Nothing) sends cycle 1, the date d and two nil string
        ''' elements. The strings to use after the call are then read from UploadPriceDPResponse.
        ''' </summary>
        Public Sub New(ByVal v_iCycle As Integer, ByVal dtPriceDate As Date, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.v_iCycle = v_iCycle
            Me.dtPriceDate = dtPriceDate
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to UploadPriceDP. It returns the two strings only.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadPriceDPResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UploadPriceDPResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The constructor takes r_sMesg then r_sErrMesg, the same order as the request's last two
        ''' parameters.
        ''' </summary>
        Public Sub New(ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for UploadCcyOBLARIOTranProc. It has the same shape as the price upload for the same
    ''' suffix, but the error element is r_sErrMesg here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadCcyOBLARIOTranProc", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UploadCcyOBLARIOTranProcRequest
        
        ''' <summary>
        ''' The date and the two strings take Orders 0 to 2, the same positions as in
        ''' UploadPriceOBLARIOTranProcRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public dtProcessDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow Orders 0 to 2. Code written for the price version compiles against
        ''' this class, but the error value then goes under this class's own element name.
        ''' </summary>
        Public Sub New(ByVal dtProcessDate As Date, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.dtProcessDate = dtProcessDate
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to UploadCcyOBLARIOTranProc. It has the same two string members as its request,
    ''' without the date.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadCcyOBLARIOTranProcResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UploadCcyOBLARIOTranProcResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' The UpdateBetaXls request, like AdhocUploadIndexRequest, carries only r_sMesg and r_sErrMesg
    ''' and no other inputs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateBetaXls", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateBetaXlsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both strings. Passing Nothing for either is accepted and yields a nil element.
        ''' </summary>
        Public Sub New(ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
End Namespace
