' Defines the wrapped SOAP message bodies that System.ServiceModel exchanges for a set of import
' operations, with one class per request or response. Each request wrapper carries its inputs plus
' two strings, r_sMesg and r_sErrMesg. The matching response wrapper returns a Boolean result
' followed by those same two strings, so the message texts are sent out and come back. A request
' is linked to its response only by the wrapper names and by each field's element name and Order,
' so renaming a field or changing an attribute changes what goes on the wire. The classes share no
' state and need no call order; each is built through its constructor or by setting its public
' fields directly.
Option Strict On
Option Explicit On




Namespace RS_JALVIVIK
    
    ''' <summary>
    ''' This is the wrapper element that encloses the response's three fields. Because IsWrapped is
    ''' true, the fields are read as children of that one element in the shared wrapper namespace,
    ''' not as separate body parts.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportTmpNorrotorSCBResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportTmpNorrotorSCBResponse
        
        ''' <summary>
        ''' The element name comes from the field name because the attribute sets no Name. Order 0
        ''' puts the result ahead of both strings. As a Boolean it can never be Nothing, so a
        ''' freshly built instance holds False until it is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ImportTmpNorrotorSCBResult As Boolean
        
        ''' <summary>
        ''' IsNullable lets a Nothing string be written as an explicitly nil element when XML
        ''' serialization handles the body, instead of the element being dropped. Every string field
        ''' in these classes has the same setting.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        ''' <summary>
        ''' Leaves each field at its default: Nothing for both strings and False for the result.
        ''' Callers that set fields one by one therefore start from a known state.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter names match the fields, so each assignment needs Me.; without it the value
        ''' would be assigned back to the parameter and the field would stay at its default.
        ''' Example: New(True, "done", Nothing) gives a result of True, an info text of "done" and
        ''' no error text.
        ''' </summary>
        Public Sub New(ByVal ImportTmpNorrotorSCBResult As Boolean, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.ImportTmpNorrotorSCBResult = ImportTmpNorrotorSCBResult
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Four request classes share this exact shape: a business date plus the two message strings.
    ''' Only the class and its WrapperName tell them apart, so the body of one differs from another
    ''' only in its wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportTmpBRAVODEXDeutNAV", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportTmpBRAVODEXDeutNAVRequest
        
        ''' <summary>
        ''' Date is a value type, so an unset business date is sent as Date.MinValue rather than
        ''' left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBoBizDate As Date
        
        ''' <summary>
        ''' The message strings belong to the request as well as the response, at Order 1 and 2
        ''' after the date. Any text the caller puts here is sent along with the date.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        ''' <summary>
        ''' Starts with the date at Date.MinValue and both strings at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes its arguments in the same order as the body members, date first and then the two
        ''' strings. The Me. qualifier keeps each assignment on the field rather than on the
        ''' parameter with the same name.
        ''' </summary>
        Public Sub New(ByVal v_dtBoBizDate As Date, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.v_dtBoBizDate = v_dtBoBizDate
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Its wrapper name is the request's wrapper name with Response added. Every request and
    ''' response pair in these classes follows that pattern.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportTmpBRAVODEXDeutNAVResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportTmpBRAVODEXDeutNAVResponse
        
        ''' <summary>
        ''' The result field's element name is the operation name with Result added. So that element
        ''' name differs in every response class, even though all of them have the same three field
        ''' types in the same order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ImportTmpBRAVODEXDeutNAVResult As Boolean
        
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
        ''' Assigns the result first and then the two texts, mirroring Order 0, 1 and 2. The order
        ''' here is only for readability, since Order, not assignment sequence, fixes the wire
        ''' layout.
        ''' </summary>
        Public Sub New(ByVal ImportTmpBRAVODEXDeutNAVResult As Boolean, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.ImportTmpBRAVODEXDeutNAVResult = ImportTmpBRAVODEXDeutNAVResult
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same three body members as the NAV request. The wrapper name
    ''' ImportTmpBRAVODEXDeutFundFigure is the only thing on the wire that sets it apart.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportTmpBRAVODEXDeutFundFigure", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportTmpBRAVODEXDeutFundFigureRequest
        
        ''' <summary>
        ''' Sent first, at Order 0. As a Date it always carries a value, which is Date.MinValue when
        ''' the caller never assigns it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBoBizDate As Date
        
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
        ''' Copies the date and both strings into the like-named fields through Me.
        ''' </summary>
        Public Sub New(ByVal v_dtBoBizDate As Date, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.v_dtBoBizDate = v_dtBoBizDate
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs with ImportTmpBRAVODEXDeutFundFigureRequest through the wrapper name, which is the
    ''' request's name with Response appended.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportTmpBRAVODEXDeutFundFigureResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportTmpBRAVODEXDeutFundFigureResponse
        
        ''' <summary>
        ''' A Boolean result at Order 0. The two strings after it hold the returned info and error
        ''' texts, and either of them may be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ImportTmpBRAVODEXDeutFundFigureResult As Boolean
        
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
        ''' Sets the result and the two returned texts; passing Nothing for a text leaves that field
        ''' empty of any string.
        ''' </summary>
        Public Sub New(ByVal ImportTmpBRAVODEXDeutFundFigureResult As Boolean, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.ImportTmpBRAVODEXDeutFundFigureResult = ImportTmpBRAVODEXDeutFundFigureResult
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' The PVR request, which again carries a business date and two strings under its own wrapper
    ''' element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportTmpBRAVODEXDeutPVR", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportTmpBRAVODEXDeutPVRRequest
        
        ''' <summary>
        ''' Order 0 keeps the date ahead of the strings; changing the Order values would reorder the
        ''' elements inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBoBizDate As Date
        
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
        ''' Fills the three body members in Order sequence; a caller that passes no real date sends
        ''' Date.MinValue.
        ''' </summary>
        Public Sub New(ByVal v_dtBoBizDate As Date, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.v_dtBoBizDate = v_dtBoBizDate
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper returned for the PVR operation, holding the result, the info text and the error
    ''' text in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportTmpBRAVODEXDeutPVRResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportTmpBRAVODEXDeutPVRResponse
        
        ''' <summary>
        ''' A freshly built instance holds False here. So False alone does not tell a failed import
        ''' apart from an instance that was never filled in.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ImportTmpBRAVODEXDeutPVRResult As Boolean
        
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
        ''' Each parameter shares its field's name, so Me. is what routes the value into the field.
        ''' </summary>
        Public Sub New(ByVal ImportTmpBRAVODEXDeutPVRResult As Boolean, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.ImportTmpBRAVODEXDeutPVRResult = ImportTmpBRAVODEXDeutPVRResult
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Only WrapperName separates this NAV import from ImportTmpNorrotorSCBResponse's operation. Keep
    ''' the exact spelling the service uses.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportTmpNorrotorSCBNAV", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportTmpNorrotorSCBNAVRequest
        
        ''' <summary>
        ''' Uses the same date-plus-strings layout as the other dated requests, with the date placed
        ''' at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBoBizDate As Date
        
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
        ''' Copies the date and both strings in body order. If the strings are passed as Nothing,
        ''' they are written as nil elements when XML serialization is used.
        ''' </summary>
        Public Sub New(ByVal v_dtBoBizDate As Date, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.v_dtBoBizDate = v_dtBoBizDate
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Result, info and error arrive at Order 0, 1 and 2 inside the ImportTmpNorrotorSCBNAVResponse
    ''' wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportTmpNorrotorSCBNAVResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportTmpNorrotorSCBNAVResponse
        
        ''' <summary>
        ''' The element name is ImportTmpNorrotorSCBNAVResult. Renaming the field renames the
        ''' element, because no explicit Name is given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ImportTmpNorrotorSCBNAVResult As Boolean
        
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
        ''' Sets the result and both texts through Me., as in every response constructor here.
        ''' </summary>
        Public Sub New(ByVal ImportTmpNorrotorSCBNAVResult As Boolean, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.ImportTmpNorrotorSCBNAVResult = ImportTmpNorrotorSCBNAVResult
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' The request for the ERate import, with the same three members as the NAV request and only a
    ''' different wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportTmpNorrotorSCBERate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportTmpNorrotorSCBERateRequest
        
        ''' <summary>
        ''' Date.MinValue is sent when this is left unset, as with every business date in these
        ''' classes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBoBizDate As Date
        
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
        ''' Assigns the date and the two strings; the parameterless constructor leaves the same
        ''' three fields at their defaults instead.
        ''' </summary>
        Public Sub New(ByVal v_dtBoBizDate As Date, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.v_dtBoBizDate = v_dtBoBizDate
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' The response wrapper for the ERate request, carrying the result and the two returned texts.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportTmpNorrotorSCBERateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportTmpNorrotorSCBERateResponse
        
        ''' <summary>
        ''' The first of three elements. The Boolean comes before r_sMesg and r_sErrMesg, as in
        ''' every response class here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ImportTmpNorrotorSCBERateResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ImportTmpNorrotorSCBERateResult As Boolean, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.ImportTmpNorrotorSCBERateResult = ImportTmpNorrotorSCBERateResult
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the dated requests, this one sends two integers and a string before the message texts
    ''' and a date after them, six members in all.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportMIDENOBlackOutVeto", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportMIDENOBlackOutVetoRequest
        
        ''' <summary>
        ''' An Integer, so it is always sent and defaults to 0. IsNullable is not applied to any
        ''' value-type member here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_iCycle As Integer
        
        ''' <summary>
        ''' The only input string outside the message pair. It sits at Order 1, between the two
        ''' integers.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLocaNFile As String
        
        ''' <summary>
        ''' Order 2 places this integer after the string. That pushes r_sMesg and r_sErrMesg to
        ''' Order 3 and 4, instead of the 1 and 2 used by the other requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_iProcess As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        ''' <summary>
        ''' This date comes last, at Order 5, and has no counterpart in
        ''' ImportMIDENOBlackOutVetoResponse, so no value for it ever comes back. Left unset, it is
        ''' sent as Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public ov_dtReUploadPriceDate As Date
        
        ''' <summary>
        ''' All six members start at their defaults: 0 for both integers, Nothing for the three
        ''' strings and Date.MinValue for the date.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes all six members in body order. Example: New(1, Nothing, 2, Nothing, Nothing,
        ''' Date.MinValue) gives integers 1 and 2, three Nothing strings and the minimum date. That
        ''' matches the parameterless constructor except for the two integers.
        ''' </summary>
        Public Sub New(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String, ByVal v_iProcess As Integer, ByVal r_sMesg As String, ByVal r_sErrMesg As String, ByVal ov_dtReUploadPriceDate As Date)
            MyBase.New
            Me.v_iCycle = v_iCycle
            Me.v_sLocaNFile = v_sLocaNFile
            Me.v_iProcess = v_iProcess
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
            Me.ov_dtReUploadPriceDate = ov_dtReUploadPriceDate
        End Sub
    End Class
    
    ''' <summary>
    ''' The response to ImportMIDENOBlackOutVeto, holding the Boolean result and the two returned
    ''' texts.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportMIDENOBlackOutVetoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportMIDENOBlackOutVetoResponse
        
        ''' <summary>
        ''' The result at Order 0. The inputs sent in the request (the two integers and the file
        ''' string) are not returned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ImportMIDENOBlackOutVetoResult As Boolean
        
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
        ''' Sets the result and the two texts through Me., since each parameter shares its field's
        ''' name.
        ''' </summary>
        Public Sub New(ByVal ImportMIDENOBlackOutVetoResult As Boolean, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.ImportMIDENOBlackOutVetoResult = ImportMIDENOBlackOutVetoResult
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
End Namespace
