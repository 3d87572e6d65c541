' Defines wrapped SOAP message bodies for calls to a service in the tempuri.org namespace. Each
' Request class carries one operation's inputs, and each Response class carries that operation's
' Boolean result and returned strings. A caller fills a request in one of two ways: through its
' full constructor, whose parameters follow the members' Order values, or through the empty
' constructor followed by setting the public fields. The ServiceModel runtime writes those fields
' as children of the wrapper element in ascending Order, then reads the reply into the Response
' class whose wrapper name matches. Most bodies carry a message string and an error string in both
' directions. The classes share no state, and the only order needed is that fields be set before
' the request is sent.
Option Strict On
Option Explicit On


Namespace RS_JALVIVIK
    
    ''' <summary>
    ''' Request body for the ImportTmpNorrotorDeut operation. IsWrapped:=true puts the members inside
    ''' one element named by WrapperName in the tempuri.org namespace. The wrapper name, the
    ''' namespace, the member names and their Order values all shape the XML, and each must agree
    ''' with the service for the body to be read. GeneratedCode marks this file as tool output, so
    ''' regenerating the reference replaces hand edits. DebuggerStepThrough makes stepping skip
    ''' these constructors, and EditorBrowsable Advanced can hide the type from IntelliSense lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportTmpNorrotorDeut", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportTmpNorrotorDeutRequest
        
        ''' <summary>
        ''' Date is a value type and cannot be Nothing, which is why this member has no IsNullable
        ''' setting. A request made with New() and never given a date sends Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBoBizDate As Date
        
        ''' <summary>
        ''' With IsNullable:=true, XmlSerializer writes a field that is Nothing as an empty element
        ''' marked xsi:nil instead of leaving the element out. The element is then still present at
        ''' Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        ''' <summary>
        ''' The reply carries its own r_sErrMesg, so whatever the service puts there is read from
        ''' ImportTmpNorrotorDeutResponse. This request field only holds what the caller sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        ''' <summary>
        ''' Visual Basic supplies no implicit parameterless constructor once a class declares one
        ''' with parameters, so this one must stay for New() with no arguments to compile. It leaves
        ''' the date at its default and both strings Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters share their names with the fields, so each assignment needs Me. to reach
        ''' the field. A bare name would refer to the parameter, assign it to itself and leave the
        ''' field unset. Parameters run in the same sequence as the Order values, 0 to 2.
        ''' </summary>
        Public Sub New(ByVal v_dtBoBizDate As Date, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.v_dtBoBizDate = v_dtBoBizDate
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to ImportTmpNorrotorDeut. The wrapper element is the operation name followed by
    ''' "Response", and it must agree with what the service writes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportTmpNorrotorDeutResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportTmpNorrotorDeutResponse
        
        ''' <summary>
        ''' The operation's Boolean result sits first in the reply, at Order 0, which pushes the two
        ''' strings to Orders 1 and 2. A reply built with New() holds False here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ImportTmpNorrotorDeutResult As Boolean
        
        ''' <summary>
        ''' The request has this field too, so the message string goes out with the call and a value
        ''' for it comes back here in the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Mirrors the request constructor, with the Boolean result taking the date's place as the
        ''' first parameter and first element. Me. again separates each field from the same-named
        ''' parameter.
        ''' </summary>
        Public Sub New(ByVal ImportTmpNorrotorDeutResult As Boolean, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.ImportTmpNorrotorDeutResult = ImportTmpNorrotorDeutResult
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as the ImportTmpNorrotorDeut request. Only the wrapper name differs, so the two
    ''' must not be merged or swapped.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportTmpNorrotorCIMB", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportTmpNorrotorCIMBRequest
        
        ''' <summary>
        ''' Same Order 0 date as the ImportTmpNorrotorDeut request. Moving a call from one operation
        ''' to the other means changing the class, not the values.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBoBizDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the three fields in Order sequence. Passing Nothing for either string still yields
        ''' an element, sent as nil when XmlSerializer handles the body.
        ''' </summary>
        Public Sub New(ByVal v_dtBoBizDate As Date, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.v_dtBoBizDate = v_dtBoBizDate
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as the ImportTmpNorrotorDeut reply, under the ImportTmpNorrotorCIMBResponse wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportTmpNorrotorCIMBResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportTmpNorrotorCIMBResponse
        
        ''' <summary>
        ''' The field name is also the XML element name. Renaming ImportTmpNorrotorCIMBResult would
        ''' stop it matching the element the service writes, and the field would keep its default
        ''' False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ImportTmpNorrotorCIMBResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the result first, then the message and error strings, matching Orders 0, 1 and 2
        ''' of this reply.
        ''' </summary>
        Public Sub New(ByVal ImportTmpNorrotorCIMBResult As Boolean, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.ImportTmpNorrotorCIMBResult = ImportTmpNorrotorCIMBResult
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as the ImportTmpNorrotorDeut request, under the ImportNorrotorNAVIntoPriceCalsavo
    ''' wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportNorrotorNAVIntoPriceCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportNorrotorNAVIntoPriceCalsavoRequest
        
        ''' <summary>
        ''' Business date for this operation, sent first. Like the other date members it cannot be
        ''' left empty and goes out as Date.MinValue when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBoBizDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same three-value constructor as the other date-led requests. The wrapper name on the
        ''' class, not anything in this constructor, tells the service which operation is meant.
        ''' </summary>
        Public Sub New(ByVal v_dtBoBizDate As Date, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.v_dtBoBizDate = v_dtBoBizDate
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as the other import replies, under the ImportNorrotorNAVIntoPriceCalsavoResponse
    ''' wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportNorrotorNAVIntoPriceCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportNorrotorNAVIntoPriceCalsavoResponse
        
        ''' <summary>
        ''' Boolean outcome of ImportNorrotorNAVIntoPriceCalsavo, read from the first element inside
        ''' the ImportNorrotorNAVIntoPriceCalsavoResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ImportNorrotorNAVIntoPriceCalsavoResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ImportNorrotorNAVIntoPriceCalsavoResult As Boolean, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.ImportNorrotorNAVIntoPriceCalsavoResult = ImportNorrotorNAVIntoPriceCalsavoResult
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for ImportShariahReclassTrn, the only request in this file that carries a Boolean
    ''' input. Its four members run from Order 0 to 3.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportShariahReclassTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportShariahReclassTrnRequest
        
        ''' <summary>
        ''' A string input at Order 0. It is marked nullable, so under XmlSerializer a value of
        ''' Nothing still goes out as a nil element rather than being omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSCIndex As String
        
        ''' <summary>
        ''' Boolean flag at Order 1. It has no nullable form, so a request made with New() sends
        ''' False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public bUpdStatic As Boolean
        
        ''' <summary>
        ''' The message string moves to Order 2 here because two inputs come before it. In the reply
        ''' it is back at Order 1, behind the result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Four parameters in Order sequence, 0 to 3, with the Boolean second. Under Option Strict
        ''' a String argument in the Boolean's place will not compile.
        ''' </summary>
        Public Sub New(ByVal v_sSCIndex As String, ByVal bUpdStatic As Boolean, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.v_sSCIndex = v_sSCIndex
            Me.bUpdStatic = bUpdStatic
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to ImportShariahReclassTrn. It has no v_sSCIndex or bUpdStatic member, so those two
    ''' inputs travel only toward the service, and only the result and the two strings come back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportShariahReclassTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportShariahReclassTrnResponse
        
        ''' <summary>
        ''' Result element named after the operation plus "Result", at Order 0 as in every other
        ''' reply in this file.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ImportShariahReclassTrnResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ImportShariahReclassTrnResult As Boolean, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.ImportShariahReclassTrnResult = ImportShariahReclassTrnResult
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for ImportCcyRatesSELDALIX. Its six members run from Order 0 to 5, which makes it the
    ''' widest body in this file.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportCcyRatesSELDALIX", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportCcyRatesSELDALIXRequest
        
        ''' <summary>
        ''' Integer input at Order 0. Integer cannot be Nothing, so an unset cycle goes out as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iCycle As Integer
        
        ''' <summary>
        ''' String input at Order 1, sent as a nil element when Nothing under XmlSerializer. The
        ''' type itself does not check its content.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLocaNFile As String
        
        ''' <summary>
        ''' Second Integer input, at Order 2, defaulting to 0 like v_iCycle.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_iProcess As Integer
        
        ''' <summary>
        ''' The message string sits at Order 3 here, after the three inputs, whereas the reply
        ''' carries it at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        ''' <summary>
        ''' The one member placed after both strings, at Order 5. As a Date it defaults to
        ''' Date.MinValue, and it has no counterpart in the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public dtReUploadPriceDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Six parameters in Order sequence, two of them Integer and two String. Swapping v_iCycle
        ''' with v_iProcess, or r_sMesg with r_sErrMesg, still compiles and sends the values under
        ''' the wrong elements. For example, New(1, path, 2, ...) puts 1 in v_iCycle and 2 in
        ''' v_iProcess.
        ''' </summary>
        Public Sub New(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String, ByVal v_iProcess As Integer, ByVal r_sMesg As String, ByVal r_sErrMesg As String, ByVal dtReUploadPriceDate As Date)
            MyBase.New
            Me.v_iCycle = v_iCycle
            Me.v_sLocaNFile = v_sLocaNFile
            Me.v_iProcess = v_iProcess
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
            Me.dtReUploadPriceDate = dtReUploadPriceDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to ImportCcyRatesSELDALIX with the usual three members. None of the inputs at Orders
    ''' 0, 1, 2 or 5 come back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportCcyRatesSELDALIXResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportCcyRatesSELDALIXResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ImportCcyRatesSELDALIXResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the result and both strings, Orders 0 to 2, with Me. separating each field from
        ''' its same-named parameter.
        ''' </summary>
        Public Sub New(ByVal ImportCcyRatesSELDALIXResult As Boolean, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.ImportCcyRatesSELDALIXResult = ImportCcyRatesSELDALIXResult
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for ImportUOBMStarFiles that carries no inputs beyond the message and error strings,
    ''' at Orders 0 and 1. Building it with New() sends two elements that are both Nothing, which
    ''' XmlSerializer writes as nil.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportUOBMStarFiles", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportUOBMStarFilesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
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
    ''' Reply for ImportUOBMStarFiles: the Boolean result first, then the two strings, which move
    ''' from Orders 0 and 1 in the request to 1 and 2 here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportUOBMStarFilesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportUOBMStarFilesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ImportUOBMStarFilesResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ImportUOBMStarFilesResult As Boolean, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.ImportUOBMStarFilesResult = ImportUOBMStarFilesResult
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Same two-string body as ImportUOBMStarFilesRequest. Only the wrapper name
    ''' UpdateUploadStaticNPriceFromMStar tells the service which operation is meant, so the two
    ''' classes are not interchangeable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateUploadStaticNPriceFromMStar", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateUploadStaticNPriceFromMStarRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both strings. With no other inputs, the wrapper element and these two children make
        ''' up the whole body.
        ''' </summary>
        Public Sub New(ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to UpdateUploadStaticNPriceFromMStar, with the result at Order 0 and the two strings
    ''' after it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateUploadStaticNPriceFromMStarResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateUploadStaticNPriceFromMStarResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UpdateUploadStaticNPriceFromMStarResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UpdateUploadStaticNPriceFromMStarResult As Boolean, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.UpdateUploadStaticNPriceFromMStarResult = UpdateUploadStaticNPriceFromMStarResult
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for CalcNPostMarginInterestByDateRange. Unlike most requests here it has no r_sMesg,
    ''' and its error string comes last at Order 4, behind four inputs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CalcNPostMarginInterestByDateRange", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CalcNPostMarginInterestByDateRangeRequest
        
        ''' <summary>
        ''' Start of the range, at Order 0. As a Date it defaults to Date.MinValue when the empty
        ''' constructor is used.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public dtStart As Date
        
        ''' <summary>
        ''' End of the range, at Order 1. This class does not compare it with dtStart, so whatever
        ''' pair is set is sent as is. With New(), both are Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public dtEnd As Date
        
        ''' <summary>
        ''' String input at Order 2, nullable like the other strings, so Nothing goes out as a nil
        ''' element under XmlSerializer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FundCode As String
        
        ''' <summary>
        ''' Integer at Order 3, defaulting to 0. Its element is named iCycle, while the
        ''' ImportCcyRatesSELDALIX request uses v_iCycle, so the two bodies name their Integer cycle
        ''' elements differently.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public iCycle As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Five parameters in Order sequence. dtStart and dtEnd are both Date, so passing them
        ''' reversed still compiles and sends the range end first.
        ''' </summary>
        Public Sub New(ByVal dtStart As Date, ByVal dtEnd As Date, ByVal FundCode As String, ByVal iCycle As Integer, ByVal r_sErrMesg As String)
            MyBase.New
            Me.dtStart = dtStart
            Me.dtEnd = dtEnd
            Me.FundCode = FundCode
            Me.iCycle = iCycle
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for CalcNPostMarginInterestByDateRange with only two members. The Boolean result is at
    ''' Order 0 and the error string at Order 1, one place earlier than in the other replies.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CalcNPostMarginInterestByDateRangeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CalcNPostMarginInterestByDateRangeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CalcNPostMarginInterestByDateRangeResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Two-argument constructor matching the two members, result first and error string second.
        ''' </summary>
        Public Sub New(ByVal CalcNPostMarginInterestByDateRangeResult As Boolean, ByVal r_sErrMesg As String)
            MyBase.New
            Me.CalcNPostMarginInterestByDateRangeResult = CalcNPostMarginInterestByDateRangeResult
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for PriceReUploadSvc: two strings, then a Date at Order 2, then the message and
    ''' error strings at Orders 3 and 4.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PriceReUploadSvc", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PriceReUploadSvcRequest
        
        ''' <summary>
        ''' First input, a string at Order 0. The type passes its value through without checking it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFunctionName As String
        
        ''' <summary>
        ''' String input at Order 1, sent as nil when Nothing under XmlSerializer, like the other
        ''' string inputs.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPath As String
        
        ''' <summary>
        ''' Date input at Order 2, between the two leading strings and the message pair. If unset,
        ''' it sends Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtPriceDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Orders 0 to 4. The first two are both String, so swapping
        ''' v_sFunctionName and v_sPath compiles and sends each value under the other's element.
        ''' </summary>
        Public Sub New(ByVal v_sFunctionName As String, ByVal v_sPath As String, ByVal v_dtPriceDate As Date, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.v_sFunctionName = v_sFunctionName
            Me.v_sPath = v_sPath
            Me.v_dtPriceDate = v_dtPriceDate
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for PriceReUploadSvc with the usual result and two strings. The function name, path
    ''' and price date do not come back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PriceReUploadSvcResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PriceReUploadSvcResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public PriceReUploadSvcResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal PriceReUploadSvcResult As Boolean, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.PriceReUploadSvcResult = PriceReUploadSvcResult
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for ArchAAUTFRSPOrderHst with only two strings, named r_sRtnMesg and r_sRtnErr
    ''' rather than r_sMesg and r_sErrMesg. Code that handles the message pair by name in other
    ''' bodies must use these names here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ArchAAUTFRSPOrderHst", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ArchAAUTFRSPOrderHstRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sRtnMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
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
    ''' Reply for ArchAAUTFRSPOrderHst. It keeps the r_sRtnMesg and r_sRtnErr names, at Orders 1 and
    ''' 2, behind the result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ArchAAUTFRSPOrderHstResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ArchAAUTFRSPOrderHstResponse
        
        ''' <summary>
        ''' Boolean result at Order 0, False in a reply made with New().
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ArchAAUTFRSPOrderHstResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sRtnMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sRtnErr As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Three parameters in Order sequence. The two strings can be swapped without a compile
        ''' error, which would put each value under the other's element.
        ''' </summary>
        Public Sub New(ByVal ArchAAUTFRSPOrderHstResult As Boolean, ByVal r_sRtnMesg As String, ByVal r_sRtnErr As String)
            MyBase.New
            Me.ArchAAUTFRSPOrderHstResult = ArchAAUTFRSPOrderHstResult
            Me.r_sRtnMesg = r_sRtnMesg
            Me.r_sRtnErr = r_sRtnErr
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as the ImportTmpNorrotorDeut request, under the ImportTmpNorrotorSCB wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportTmpNorrotorSCB", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportTmpNorrotorSCBRequest
        
        ''' <summary>
        ''' The business date at Order 0, as in the ImportTmpNorrotorDeut, CIMB and NAV requests. If
        ''' unset, it sends Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBoBizDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same constructor as the other date-led requests. Which operation runs depends on the
        ''' ImportTmpNorrotorSCB wrapper name on the class, not on these values.
        ''' </summary>
        Public Sub New(ByVal v_dtBoBizDate As Date, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.v_dtBoBizDate = v_dtBoBizDate
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
End Namespace
