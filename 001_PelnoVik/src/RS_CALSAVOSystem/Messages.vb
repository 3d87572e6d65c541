Option Strict Off
Option Explicit On

Namespace RS_CALSAVOSystem
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddFundCharge", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddFundChargeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ChargeType As String
        
        ''' <summary>
        ''' Leaves FundCode and ChargeType as Nothing, so a caller can build the request field by
        ''' field. A field left unset is still written, as a nil element, because both fields carry
        ''' IsNullable.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills both body members at once. Both arguments are String and bind by position, so
        ''' swapping them compiles without complaint and sends each value under the other element.
        ''' </summary>
        Public Sub New(ByVal FundCode As String, ByVal ChargeType As String)
            MyBase.New
            ' Me. is needed because the parameter has the field's name and hides it. A bare
            ' FundCode = FundCode would assign the parameter to itself and leave the field
            ' Nothing.
            Me.FundCode = FundCode
            ' ChargeType goes out second inside the AddFundCharge wrapper because its Order is 1.
            ' The order of these assignments has no effect on the XML.
            Me.ChargeType = ChargeType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddFundChargeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddFundChargeResponse
        
        ''' <summary>
        ''' AddFundChargeResponse has no body members, so the reply is just an empty wrapper element
        ''' and the caller reads no value from it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddLorvoVexRollPendingList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddLorvoVexRollPendingListRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iRollIndex As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dtRollStartDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTriggerFrom As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUserDefinetType As String
        
        ''' <summary>
        ''' The value fields start at their defaults: v_iRollIndex at 0 and v_dtRollStartDate at
        ''' Date.MinValue. Unlike the strings they cannot be Nothing, so a request left unset still
        ''' sends those defaults rather than nil elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies six arguments into body members Order 0 to 5. Two are value types and four are
        ''' strings. For example, passing 3 as v_iRollIndex sends 3 as the first element inside the
        ''' AddLorvoVexRollPendingList wrapper.
        ''' </summary>
        Public Sub New(ByVal v_iRollIndex As Integer, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtRollStartDate As Date, ByVal v_sTriggerFrom As String, ByVal v_sUserDefinetType As String)
            MyBase.New
            ' v_iRollIndex is an Integer, so it has no nil form and always appears in the message
            ' with a numeric value.
            Me.v_iRollIndex = v_iRollIndex
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            ' Date is a value type, so the request holds its own copy, and later changes to the
            ' caller's variable do not reach it.
            Me.v_dtRollStartDate = v_dtRollStartDate
            ' v_sTriggerFrom is a String and sits at Order 4. Passing Nothing writes a nil element
            ' rather than dropping it.
            Me.v_sTriggerFrom = v_sTriggerFrom
            ' v_sUserDefinetType is the last body member, at Order 5. A member added after it
            ' needs a higher Order to keep its place at the end of the wrapper.
            Me.v_sUserDefinetType = v_sUserDefinetType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddLorvoVexRollPendingListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddLorvoVexRollPendingListResponse
        
        ''' <summary>
        ''' The AddLorvoVexRollPendingList reply has no body members, so callers get back only the
        ''' empty wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DBEventLog", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DBEventLogRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEventType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEventPC As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEventDesc As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMethod As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEventNum As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSource As String
        
        ''' <summary>
        ''' All six members are strings, so a request made this way starts with every field Nothing.
        ''' Each one is still sent, marked nil, because of IsNullable.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Every argument is a String and binds by position. v_sEventType, v_sEventPC,
        ''' v_sEventDesc, v_sMethod, v_sEventNum and v_sSource must be passed in exactly that order,
        ''' because a mix-up compiles without any warning.
        ''' </summary>
        Public Sub New(ByVal v_sEventType As String, ByVal v_sEventPC As String, ByVal v_sEventDesc As String, ByVal v_sMethod As String, ByVal v_sEventNum As String, ByVal v_sSource As String)
            MyBase.New
            ' v_sEventType lands at Order 0, the first element inside the DBEventLog wrapper.
            Me.v_sEventType = v_sEventType
            Me.v_sEventPC = v_sEventPC
            Me.v_sEventDesc = v_sEventDesc
            Me.v_sMethod = v_sMethod
            ' v_sEventNum is typed String, so a numeric value must be turned into text by the
            ' caller before it is passed here.
            Me.v_sEventNum = v_sEventNum
            ' v_sSource is the last member, at Order 5, and closes the wrapper element.
            Me.v_sSource = v_sSource
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DBEventLogResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DBEventLogResponse
        
        ''' <summary>
        ''' The DBEventLog reply carries no body members, so the call returns no data to the caller.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DelFundCharge", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DelFundChargeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ChargeType As String
        
        ''' <summary>
        ''' The fields match AddFundChargeRequest exactly. Only the DelFundCharge wrapper element
        ''' written around them differs, so the two types are not interchangeable in the XML they
        ''' produce.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the request in one call, with FundCode first and ChargeType second, matching the
        ''' body members' Order 0 and Order 1.
        ''' </summary>
        Public Sub New(ByVal FundCode As String, ByVal ChargeType As String)
            MyBase.New
            ' Me. separates the field from the same-named parameter. Without it the field would
            ' stay Nothing.
            Me.FundCode = FundCode
            ' A ChargeType of Nothing stays in the message as a nil element because of IsNullable
            ' on the field.
            Me.ChargeType = ChargeType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DelFundChargeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DelFundChargeResponse
        
        ''' <summary>
        ''' DelFundCharge replies with an empty wrapper and no result field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteLorvoVexRollPendingListByKeyStartDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteLorvoVexRollPendingListByKeyStartDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iRollIndex As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dtRollStartDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_bFundGrp As Boolean
        
        ''' <summary>
        ''' Starts with v_iRollIndex at 0, v_dtRollStartDate at Date.MinValue and v_bFundGrp at
        ''' False. These value fields are always written, so a caller that forgets them sends those
        ''' defaults rather than leaving them out.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the same first four fields as AddLorvoVexRollPendingListRequest, in the same
        ''' Order, followed by the Boolean v_bFundGrp at Order 4.
        ''' </summary>
        Public Sub New(ByVal v_iRollIndex As Integer, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtRollStartDate As Date, ByVal v_bFundGrp As Boolean)
            MyBase.New
            ' The Integer key goes first (Order 0) and cannot be sent as nil.
            Me.v_iRollIndex = v_iRollIndex
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            ' The start date is copied by value into the request, so it is fixed at construction
            ' time.
            Me.v_dtRollStartDate = v_dtRollStartDate
            ' v_bFundGrp is a Boolean, so it goes out as true or false and never as nil. If it is
            ' left unset it sends false.
            Me.v_bFundGrp = v_bFundGrp
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteLorvoVexRollPendingListByKeyStartDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteLorvoVexRollPendingListByKeyStartDateResponse
        
        ''' <summary>
        ''' The reply to DeleteLorvoVexRollPendingListByKeyStartDate has no body members, so nothing
        ''' comes back from it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateNotificationGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenerateNotificationGroupRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFunction As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTitle As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMessage As String
        
        ''' <summary>
        ''' Leaves v_sFunction, v_sTitle and v_sMessage as Nothing. Each is still written as a nil
        ''' element when the request is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies three strings into body Order 0, 1 and 2. A title and message swapped by mistake
        ''' still compile, because every parameter is a String.
        ''' </summary>
        Public Sub New(ByVal v_sFunction As String, ByVal v_sTitle As String, ByVal v_sMessage As String)
            MyBase.New
            ' v_sFunction sits at Order 0. This is the member that distinguishes this request from
            ' GenerateNotificationRequest, whose first member is v_sUser.
            Me.v_sFunction = v_sFunction
            Me.v_sTitle = v_sTitle
            ' The message text goes last inside the GenerateNotificationGroup wrapper.
            Me.v_sMessage = v_sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateNotificationGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenerateNotificationGroupResponse
        
        ''' <summary>
        ''' GenerateNotificationGroup replies with an empty wrapper and no data.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateNotification", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenerateNotificationRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUser As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTitle As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMessage As String
        
        ''' <summary>
        ''' All three string fields start as Nothing. The debugger steps over this constructor
        ''' rather than into it, because the class carries DebuggerStepThroughAttribute.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Differs from GenerateNotificationGroupRequest only in its first member: v_sUser replaces
        ''' v_sFunction. v_sTitle and v_sMessage keep the same Order 1 and 2.
        ''' </summary>
        Public Sub New(ByVal v_sUser As String, ByVal v_sTitle As String, ByVal v_sMessage As String)
            MyBase.New
            ' v_sUser is the only field that does not also appear in the group request. It is
            ' written first.
            Me.v_sUser = v_sUser
            Me.v_sTitle = v_sTitle
            ' Me. keeps the assignment on the field. A bare v_sMessage = v_sMessage would leave
            ' the field Nothing.
            Me.v_sMessage = v_sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateNotificationResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenerateNotificationResponse
        
        ''' <summary>
        ''' GenerateNotification returns only an empty wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetChargeByFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetChargeByFundCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FundCode As String
        
        ''' <summary>
        ''' FundCode starts as Nothing. If it is sent that way, it becomes a nil element inside the
        ''' GetChargeByFundCode wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Single-field request. The only input carried to GetChargeByFundCode is the FundCode
        ''' string.
        ''' </summary>
        Public Sub New(ByVal FundCode As String)
            MyBase.New
            ' Me. keeps the assignment on the field, which otherwise shares the parameter's name.
            Me.FundCode = FundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetChargeByFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetChargeByFundCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetChargeByFundCodeResult As dsCALSAVOSystem.LorvoVexChargesChartDataTable
        
        ''' <summary>
        ''' GetChargeByFundCodeResult starts as Nothing, so code reading a response built this way
        ''' should check it before touching rows or columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps a reference to the LorvoVexChargesChartDataTable passed in rather than a copy.
        ''' Rows added to that table afterwards are visible through this field.
        ''' </summary>
        Public Sub New(ByVal GetChargeByFundCodeResult As dsCALSAVOSystem.LorvoVexChargesChartDataTable)
            MyBase.New
            ' Assigning Nothing here is allowed. With IsNullable, the result then serializes as a
            ' nil element.
            Me.GetChargeByFundCodeResult = GetChargeByFundCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetChargesCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetChargesCodeRequest
        
        ''' <summary>
        ''' GetChargesCode takes no arguments. The request has no body members and sends only its
        ''' wrapper element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetChargesCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetChargesCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetChargesCodeResult As dsCALSAVOSystem.LorvoVexChargesCodeDataTable
        
        ''' <summary>
        ''' The result field starts as Nothing until a table is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps a LorvoVexChargesCodeDataTable. This table type differs from the chart table
        ''' returned by GetChargeByFundCode and GetFundCharge, so the results cannot be swapped.
        ''' </summary>
        Public Sub New(ByVal GetChargesCodeResult As dsCALSAVOSystem.LorvoVexChargesCodeDataTable)
            MyBase.New
            ' Stores the reference directly, so the response and the caller share one table
            ' object.
            Me.GetChargesCodeResult = GetChargesCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCorpTransactionLookup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCorpTransactionLookupRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTranCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSelectTop As String
        
        ''' <summary>
        ''' v_sTranCode and v_sSelectTop both start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_sSelectTop is typed String, not Integer, so a caller passes its value as text. The
        ''' transaction code goes first, at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_sTranCode As String, ByVal v_sSelectTop As String)
            MyBase.New
            ' v_sTranCode is the first body member of the GetCorpTransactionLookup wrapper.
            Me.v_sTranCode = v_sTranCode
            ' v_sSelectTop follows at Order 1. Nothing here produces a nil element rather than an
            ' empty string.
            Me.v_sSelectTop = v_sSelectTop
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCorpTransactionLookupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCorpTransactionLookupResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCorpTransactionLookupResult As dsCALSAVOSystem.paaDORDAVIOTransactionCalsavoCorpLookUpDataTable
        
        ''' <summary>
        ''' The result field starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries a paaDORDAVIOTransactionCalsavoCorpLookUpDataTable. This type is distinct from
        ''' the list and detail table types returned by the other transaction lookups here.
        ''' </summary>
        Public Sub New(ByVal GetCorpTransactionLookupResult As dsCALSAVOSystem.paaDORDAVIOTransactionCalsavoCorpLookUpDataTable)
            MyBase.New
            ' The field and the caller's variable refer to the same table object after this
            ' assignment.
            Me.GetCorpTransactionLookupResult = GetCorpTransactionLookupResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundCharge", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundChargeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ChargeType As String
        
        ''' <summary>
        ''' FundCode and ChargeType start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the same FundCode and ChargeType pair, in the same order, as the add and delete
        ''' fund charge requests. Only the GetFundCharge wrapper tells them apart in the XML.
        ''' </summary>
        Public Sub New(ByVal FundCode As String, ByVal ChargeType As String)
            MyBase.New
            ' Me. is required because the parameter hides the field of the same name.
            Me.FundCode = FundCode
            ' ChargeType is written second, at Order 1.
            Me.ChargeType = ChargeType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundChargeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundChargeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundChargeResult As dsCALSAVOSystem.LorvoVexChargesChartDataTable
        
        ''' <summary>
        ''' GetFundChargeResult starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Uses the same LorvoVexChargesChartDataTable type as GetChargeByFundCodeResponse, so code
        ''' written to read one result can read the other.
        ''' </summary>
        Public Sub New(ByVal GetFundChargeResult As dsCALSAVOSystem.LorvoVexChargesChartDataTable)
            MyBase.New
            ' Holds the caller's table by reference rather than copying its rows.
            Me.GetFundChargeResult = GetFundChargeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetInvestmentType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetInvestmentTypeRequest
        
        ''' <summary>
        ''' GetInvestmentType has no input. Its request sends only an empty wrapper element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetInvestmentTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetInvestmentTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetInvestmentTypeResult As dsCALSAVOSystem.aaDORDAVIOInvestmentTypeCalsavoDataTable
        
        ''' <summary>
        ''' GetInvestmentTypeResult starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps an aaDORDAVIOInvestmentTypeCalsavoDataTable as the single body member of the
        ''' reply.
        ''' </summary>
        Public Sub New(ByVal GetInvestmentTypeResult As dsCALSAVOSystem.aaDORDAVIOInvestmentTypeCalsavoDataTable)
            MyBase.New
            ' The response keeps a reference to the given table, not a snapshot of it.
            Me.GetInvestmentTypeResult = GetInvestmentTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexDiminutionPctTrnByDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLorvoVexDiminutionPctTrnByDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtDiminutionDate As Date
        
        ''' <summary>
        ''' v_dtDiminutionDate starts at Date.MinValue. Because Date is a value type, an unset
        ''' request still sends that value instead of an empty or nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The only input to GetLorvoVexDiminutionPctTrnByDate is this single date.
        ''' </summary>
        Public Sub New(ByVal v_dtDiminutionDate As Date)
            MyBase.New
            ' The Date is copied into the field, so the caller can reuse its variable without
            ' affecting the request.
            Me.v_dtDiminutionDate = v_dtDiminutionDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexDiminutionPctTrnByDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLorvoVexDiminutionPctTrnByDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLorvoVexDiminutionPctTrnByDateResult As dsCALSAVOSystem.LorvoVexDiminutionPctTrnDataTable
        
        ''' <summary>
        ''' The result field starts as Nothing until a LorvoVexDiminutionPctTrnDataTable is
        ''' assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns a LorvoVexDiminutionPctTrnDataTable. This is the same type
        ''' UpdateLorvoVexDiminutionPctTrnRequest sends, so a table read here can be passed to that
        ''' update.
        ''' </summary>
        Public Sub New(ByVal GetLorvoVexDiminutionPctTrnByDateResult As dsCALSAVOSystem.LorvoVexDiminutionPctTrnDataTable)
            MyBase.New
            ' Shares the table object with the caller after assignment.
            Me.GetLorvoVexDiminutionPctTrnByDateResult = GetLorvoVexDiminutionPctTrnByDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexDiminutionPctTrnByDateStock", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLorvoVexDiminutionPctTrnByDateStockRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtDiminutionDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgency As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_sStage As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_sSecured As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_sRank As Double
        
        ''' <summary>
        ''' Fields start at their defaults: the date at Date.MinValue, v_sAgency as Nothing,
        ''' v_sStage and v_sSecured at 0, and v_sRank at 0.0. Only v_sAgency can be sent as nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_sStage and v_sSecured are Integer and v_sRank is Double. For example, passing 2, 1 and
        ''' 1.5 sends those numbers at Order 2, 3 and 4, after the date at Order 0 and v_sAgency at
        ''' Order 1.
        ''' </summary>
        Public Sub New(ByVal v_dtDiminutionDate As Date, ByVal v_sAgency As String, ByVal v_sStage As Integer, ByVal v_sSecured As Integer, ByVal v_sRank As Double)
            MyBase.New
            ' The date leads the message at Order 0, just as in the date-only request.
            Me.v_dtDiminutionDate = v_dtDiminutionDate
            ' v_sAgency is the single string member here and the only one marked IsNullable.
            Me.v_sAgency = v_sAgency
            ' Integer field, written as a whole number with no nil form.
            Me.v_sStage = v_sStage
            Me.v_sSecured = v_sSecured
            ' v_sRank is a Double, so a fractional value such as 1.5 is kept as is and written
            ' last, at Order 4.
            Me.v_sRank = v_sRank
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexDiminutionPctTrnByDateStockResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLorvoVexDiminutionPctTrnByDateStockResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLorvoVexDiminutionPctTrnByDateStockResult As dsCALSAVOSystem.LorvoVexDiminutionPctTrnDataTable
        
        ''' <summary>
        ''' The result field starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the same LorvoVexDiminutionPctTrnDataTable type as the date-only lookup, so both
        ''' results can be handled by the same code.
        ''' </summary>
        Public Sub New(ByVal GetLorvoVexDiminutionPctTrnByDateStockResult As dsCALSAVOSystem.LorvoVexDiminutionPctTrnDataTable)
            MyBase.New
            ' The response refers to the caller's table object directly.
            Me.GetLorvoVexDiminutionPctTrnByDateStockResult = GetLorvoVexDiminutionPctTrnByDateStockResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexRollPendingListByKey", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLorvoVexRollPendingListByKeyRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iRollIndex As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' v_iRollIndex starts at 0, and the two codes start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The key is three values, v_iRollIndex, v_sFundCode and v_sStockCode, in the same Order
        ''' as the first three members of the add and delete requests for this list.
        ''' </summary>
        Public Sub New(ByVal v_iRollIndex As Integer, ByVal v_sFundCode As String, ByVal v_sStockCode As String)
            MyBase.New
            ' The Integer index goes first. Left at 0, it still appears in the message as 0.
            Me.v_iRollIndex = v_iRollIndex
            Me.v_sFundCode = v_sFundCode
            ' v_sStockCode closes the key at Order 2. Nothing here becomes a nil element.
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexRollPendingListByKeyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLorvoVexRollPendingListByKeyResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLorvoVexRollPendingListByKeyResult As dsCALSAVOSystem.LorvoVexRollPendingListDataTable
        
        ''' <summary>
        ''' The result field starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns a LorvoVexRollPendingListDataTable, the same type as the unfiltered
        ''' GetLorvoVexRollPendingList reply.
        ''' </summary>
        Public Sub New(ByVal GetLorvoVexRollPendingListByKeyResult As dsCALSAVOSystem.LorvoVexRollPendingListDataTable)
            MyBase.New
            ' Keeps the passed table by reference.
            Me.GetLorvoVexRollPendingListByKeyResult = GetLorvoVexRollPendingListByKeyResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexRollPendingList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLorvoVexRollPendingListRequest
        
        ''' <summary>
        ''' GetLorvoVexRollPendingList takes no filter. The request body is only its wrapper
        ''' element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexRollPendingListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLorvoVexRollPendingListResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLorvoVexRollPendingListResult As dsCALSAVOSystem.LorvoVexRollPendingListDataTable
        
        ''' <summary>
        ''' GetLorvoVexRollPendingListResult starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Uses the same table type as the keyed lookup, so a caller can treat both replies alike.
        ''' </summary>
        Public Sub New(ByVal GetLorvoVexRollPendingListResult As dsCALSAVOSystem.LorvoVexRollPendingListDataTable)
            MyBase.New
            ' Stores the reference to the table, not a copy of its rows.
            Me.GetLorvoVexRollPendingListResult = GetLorvoVexRollPendingListResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexRollPendingListView", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLorvoVexRollPendingListViewRequest
        
        ''' <summary>
        ''' The view request carries no parameters.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexRollPendingListViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLorvoVexRollPendingListViewResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLorvoVexRollPendingListViewResult As dsCALSAVOSystem.LorvoVexRollPendingListViewDataTable
        
        ''' <summary>
        ''' The result field starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns a LorvoVexRollPendingListViewDataTable. This is a separate class from
        ''' LorvoVexRollPendingListDataTable, so one cannot be assigned where the other is expected.
        ''' </summary>
        Public Sub New(ByVal GetLorvoVexRollPendingListViewResult As dsCALSAVOSystem.LorvoVexRollPendingListViewDataTable)
            MyBase.New
            ' The field and the argument refer to the same view table afterwards.
            Me.GetLorvoVexRollPendingListViewResult = GetLorvoVexRollPendingListViewResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetNotificationByU_ID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetNotificationByU_IDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sU_ID As String
        
        ''' <summary>
        ''' v_sU_ID starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The single input is the v_sU_ID string. Its name keeps the underscore, and because no
        ''' ElementName is given, the XML element takes the field's name.
        ''' </summary>
        Public Sub New(ByVal v_sU_ID As String)
            MyBase.New
            ' Me. keeps the assignment on the field rather than the parameter.
            Me.v_sU_ID = v_sU_ID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetNotificationByU_IDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetNotificationByU_IDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetNotificationByU_IDResult As dsCALSAVOSystem.aaDORDAVIONotificationDataTable
        
        ''' <summary>
        ''' The result field starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns an aaDORDAVIONotificationDataTable. This is also the type of
        ''' UpdateaaDORDAVIONotificationRequest.v_DT, so notifications read here can be sent back
        ''' through that update.
        ''' </summary>
        Public Sub New(ByVal GetNotificationByU_IDResult As dsCALSAVOSystem.aaDORDAVIONotificationDataTable)
            MyBase.New
            ' The response shares the table object with the caller.
            Me.GetNotificationByU_IDResult = GetNotificationByU_IDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetProductTypeLookUp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetProductTypeLookUpRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTop As String
        
        ''' <summary>
        ''' v_sProductType and v_sTop both start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_sTop is a String, so a count-like value is passed as text. The product type comes
        ''' first, at Order 0, and v_sTop follows at Order 1.
        ''' </summary>
        Public Sub New(ByVal v_sProductType As String, ByVal v_sTop As String)
            MyBase.New
            ' Me. separates the field from the same-named parameter.
            Me.v_sProductType = v_sProductType
            ' v_sTop is written after the product type. Nothing goes out as nil.
            Me.v_sTop = v_sTop
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetProductTypeLookUpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetProductTypeLookUpResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetProductTypeLookUpResult As dsCALSAVOSystem.paaDORDAVIOProductTypeCalsavoLookUpDataTable
        
        ''' <summary>
        ''' The result field starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries a paaDORDAVIOProductTypeCalsavoLookUpDataTable, which differs from the full
        ''' product type table returned by GetProductType.
        ''' </summary>
        Public Sub New(ByVal GetProductTypeLookUpResult As dsCALSAVOSystem.paaDORDAVIOProductTypeCalsavoLookUpDataTable)
            MyBase.New
            ' Stores the lookup table by reference.
            Me.GetProductTypeLookUpResult = GetProductTypeLookUpResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetProductType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetProductTypeRequest
        
        ''' <summary>
        ''' GetProductType has no input members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetProductTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetProductTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetProductTypeResult As dsCALSAVOSystem.aaDORDAVIOProductTypeCalsavoDataTable
        
        ''' <summary>
        ''' GetProductTypeResult starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns an aaDORDAVIOProductTypeCalsavoDataTable, not the lookup table type used by
        ''' GetProductTypeLookUp.
        ''' </summary>
        Public Sub New(ByVal GetProductTypeResult As dsCALSAVOSystem.aaDORDAVIOProductTypeCalsavoDataTable)
            MyBase.New
            ' The field holds the same table object that was passed in.
            Me.GetProductTypeResult = GetProductTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTranCodeByProductType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTranCodeByProductTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ProductType As String
        
        ''' <summary>
        ''' ProductType starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The field is named ProductType, without the v_s prefix the other requests use. With no
        ''' ElementName given, the element in the message is named ProductType too.
        ''' </summary>
        Public Sub New(ByVal ProductType As String)
            MyBase.New
            ' Me. is needed because the parameter and the field share the name ProductType.
            Me.ProductType = ProductType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTranCodeByProductTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTranCodeByProductTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTranCodeByProductTypeResult As dsCALSAVOSystem.aaDORDAVIOTransactionCalsavoDataTable
        
        ''' <summary>
        ''' The result field starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns aaDORDAVIOTransactionCalsavoDataTable, the same type as
        ''' GetTransactionCodeDetailResponse, so both results can go through the same handling.
        ''' </summary>
        Public Sub New(ByVal GetTranCodeByProductTypeResult As dsCALSAVOSystem.aaDORDAVIOTransactionCalsavoDataTable)
            MyBase.New
            ' Assigns the table reference directly.
            Me.GetTranCodeByProductTypeResult = GetTranCodeByProductTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransactionCodeDetail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTransactionCodeDetailRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrdType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTranCode As String
        
        ''' <summary>
        ''' v_sPrdType and v_sTranCode start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The product type comes first (Order 0) and the transaction code second (Order 1). Both
        ''' are Strings, so reversing them compiles silently.
        ''' </summary>
        Public Sub New(ByVal v_sPrdType As String, ByVal v_sTranCode As String)
            MyBase.New
            ' v_sPrdType is written as the first element of the GetTransactionCodeDetail wrapper.
            Me.v_sPrdType = v_sPrdType
            ' v_sTranCode follows at Order 1.
            Me.v_sTranCode = v_sTranCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransactionCodeDetailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTransactionCodeDetailResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTransactionCodeDetailResult As dsCALSAVOSystem.aaDORDAVIOTransactionCalsavoDataTable
        
        ''' <summary>
        ''' The result field starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Shares its table type with the GetTranCodeByProductType reply.
        ''' </summary>
        Public Sub New(ByVal GetTransactionCodeDetailResult As dsCALSAVOSystem.aaDORDAVIOTransactionCalsavoDataTable)
            MyBase.New
            ' The response refers to the caller's table directly.
            Me.GetTransactionCodeDetailResult = GetTransactionCodeDetailResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransactionLookUp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTransactionLookUpRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        ''' <summary>
        ''' v_sProductType starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The only input to GetTransactionLookUp is v_sProductType. A Nothing value still produces
        ''' a nil element.
        ''' </summary>
        Public Sub New(ByVal v_sProductType As String)
            MyBase.New
            ' Me. keeps the assignment on the field.
            Me.v_sProductType = v_sProductType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransactionLookUpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTransactionLookUpResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTransactionLookUpResult As dsCALSAVOSystem.paaDORDAVIOTransactionCalsavoListDataTable
        
        ''' <summary>
        ''' The result field starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns a paaDORDAVIOTransactionCalsavoListDataTable, a different class from both the
        ''' detail table and the corp lookup table.
        ''' </summary>
        Public Sub New(ByVal GetTransactionLookUpResult As dsCALSAVOSystem.paaDORDAVIOTransactionCalsavoListDataTable)
            MyBase.New
            ' Stores the table by reference.
            Me.GetTransactionLookUpResult = GetTransactionLookUpResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIONotification_FunctionRolePdfByFunctionRole", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFunction As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRole As String
        
        ''' <summary>
        ''' v_sFunction and v_sRole start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The function goes at Order 0 and the role at Order 1. Both are Strings bound by
        ''' position.
        ''' </summary>
        Public Sub New(ByVal v_sFunction As String, ByVal v_sRole As String)
            MyBase.New
            ' v_sFunction leads the GetaaDORDAVIONotification_FunctionRolePdfByFunctionRole
            ' wrapper.
            Me.v_sFunction = v_sFunction
            ' v_sRole follows at Order 1.
            Me.v_sRole = v_sRole
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleResult As dsCALSAVOSystem.aaDORDAVIONotification_FunctionRolePdfDataTable
        
        ''' <summary>
        ''' The result field starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns an aaDORDAVIONotification_FunctionRolePdfDataTable, the same type as the
        ''' unfiltered request's reply and the update request's v_DT.
        ''' </summary>
        Public Sub New(ByVal GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleResult As dsCALSAVOSystem.aaDORDAVIONotification_FunctionRolePdfDataTable)
            MyBase.New
            ' The field keeps the same table object the caller passed.
            Me.GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleResult = GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIONotification_FunctionRolePdf", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIONotification_FunctionRolePdfRequest
        
        ''' <summary>
        ''' The unfiltered request has no members and sends only its wrapper. Because of
        ''' EditorBrowsable Advanced, this class can be hidden from IntelliSense when advanced
        ''' members are hidden.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIONotification_FunctionRolePdfResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIONotification_FunctionRolePdfResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaDORDAVIONotification_FunctionRolePdfResult As dsCALSAVOSystem.aaDORDAVIONotification_FunctionRolePdfDataTable
        
        ''' <summary>
        ''' The result field starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Uses the same table type as the filtered reply, so both can be read by one routine.
        ''' </summary>
        Public Sub New(ByVal GetaaDORDAVIONotification_FunctionRolePdfResult As dsCALSAVOSystem.aaDORDAVIONotification_FunctionRolePdfDataTable)
            MyBase.New
            ' Holds a reference to the caller's table.
            Me.GetaaDORDAVIONotification_FunctionRolePdfResult = GetaaDORDAVIONotification_FunctionRolePdfResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RollPendingList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RollPendingListRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' r_sMesg, v_sFundCode and v_sStockCode start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' r_sMesg comes first and goes out at Order 0, ahead of the fund and stock codes at Order
        ''' 1 and 2.
        ''' </summary>
        Public Sub New(ByVal r_sMesg As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String)
            MyBase.New
            ' A member named r_sMesg also appears in RollPendingListResponse, so the message
            ' string travels both ways: the caller supplies one here and reads one from the reply.
            Me.r_sMesg = r_sMesg
            Me.v_sFundCode = v_sFundCode
            ' v_sStockCode is the last request member, at Order 2.
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RollPendingListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RollPendingListResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        ''' <summary>
        ''' r_sMesg starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The reply carries nothing but this one string, at Order 0.
        ''' </summary>
        Public Sub New(ByVal r_sMesg As String)
            MyBase.New
            ' Me. is required because the parameter hides the same-named field.
            Me.r_sMesg = r_sMesg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateLorvoVexDiminutionPctTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateLorvoVexDiminutionPctTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOSystem.LorvoVexDiminutionPctTrnDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing. If sent that way, the table element is written as nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sends a whole LorvoVexDiminutionPctTrnDataTable. The field refers to the caller's table,
        ''' so changes made to it before the message is serialized show up in what is sent.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOSystem.LorvoVexDiminutionPctTrnDataTable)
            MyBase.New
            ' Assigns the reference. No rows are copied at this point.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateLorvoVexDiminutionPctTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateLorvoVexDiminutionPctTrnResponse
        
        ''' <summary>
        ''' The update returns an empty wrapper with no result.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateaaDORDAVIONotification", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateaaDORDAVIONotificationRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOSystem.aaDORDAVIONotificationDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sends an entire aaDORDAVIONotificationDataTable. This is the same type
        ''' GetNotificationByU_ID returns.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOSystem.aaDORDAVIONotificationDataTable)
            MyBase.New
            ' The request shares the table object with the caller until it is serialized.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateaaDORDAVIONotificationResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateaaDORDAVIONotificationResponse
        
        ''' <summary>
        ''' The notification update replies with an empty wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateaaDORDAVIONotification_FunctionRolePdf", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateaaDORDAVIONotification_FunctionRolePdfRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOSystem.aaDORDAVIONotification_FunctionRolePdfDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sends an aaDORDAVIONotification_FunctionRolePdfDataTable, the type both FunctionRolePdf
        ''' lookups return.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOSystem.aaDORDAVIONotification_FunctionRolePdfDataTable)
            MyBase.New
            ' Stores the table reference as the single body member.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateaaDORDAVIONotification_FunctionRolePdfResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateaaDORDAVIONotification_FunctionRolePdfResponse
        
        ''' <summary>
        ''' This update also returns only an empty wrapper element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
    Partial Public Class ServiceFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for MessageText. Only the property setter writes it, so assigning the
        ''' field directly would skip the change notification.
        ''' </summary>
        Private messageTextField As String
        
        ''' <summary>
        ''' Backing store for StackTraceText, written only through its property so that listeners
        ''' are notified.
        ''' </summary>
        Private stackTraceTextField As String
        
        ''' <summary>
        ''' Raised after either property is assigned. Visual Basic creates a hidden
        ''' PropertyChangedEvent field for this event, which RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Order 0 puts MessageText before StackTraceText when the fault is serialized. IsNullable
        ''' writes Nothing as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property MessageText() As String
            Get
                ' Returns the stored text as is, or Nothing if it was never set.
                Return Me.messageTextField
            End Get
            Set
                ' Stores the value first and then notifies, so a listener that reads MessageText
                ' inside its handler sees the new value.
                Me.messageTextField = value
                ' Fires on every assignment, even when the new text equals the old, so listeners
                ' can receive repeated notifications.
                Me.RaisePropertyChanged("MessageText")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 makes StackTraceText the second element of the serialized fault.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property StackTraceText() As String
            Get
                ' Returns the stored stack trace text, or Nothing.
                Return Me.stackTraceTextField
            End Get
            Set
                ' The field is updated before the notification, matching the order MessageText
                ' uses.
                Me.stackTraceTextField = value
                ' The string passed must match the property name exactly, because listeners
                ' compare it against PropertyName.
                Me.RaisePropertyChanged("StackTraceText")
            End Set
        End Property
        
        ''' <summary>
        ''' Protected, so derived classes can announce changes to their own properties. The name
        ''' passed, for example "MessageText", becomes PropertyName in the event arguments.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the handler list into a local first. If the last subscriber detaches between
            ' the check and the call, the local still holds the earlier list, so the call never
            ' runs against Nothing.
            Dim propertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the event field is Nothing, and this check skips the call.
            If (Not (propertyChanged) Is Nothing) Then
                ' Calls the attached handlers synchronously, passing this fault as the sender and
                ' a new PropertyChangedEventArgs carrying the name.
                propertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
