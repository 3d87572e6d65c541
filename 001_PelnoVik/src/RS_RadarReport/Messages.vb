Option Strict Off
Option Explicit On

Namespace RS_RadarReport
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CleanupExportSupportJobFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CleanupExportSupportJobFileRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sJobId As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCompanyID As String
        
        ''' <summary>
        ''' Parameterless form used when the message is built empty and filled field by field, as
        ''' the serializer does on receipt; v_sJobId and v_sCompanyID stay Nothing until assigned,
        ''' and because both carry IsNullable an unset one still goes out, as a nil element rather
        ''' than being dropped.
        ''' </summary>
        Public Sub New()
            ' Base construction runs first; in the overload below it also runs before either field
            ' is assigned, so nothing done there can overwrite the values the caller passes.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Filled form: v_sJobId takes the JobId read from an ExportSupportJobStatus, and
        ''' v_sCompanyID is the same kind of company value that ExportSupportDataRequest and
        ''' StartExportSupportJobRequest send under the same element name.
        ''' </summary>
        Public Sub New(ByVal v_sJobId As String, ByVal v_sCompanyID As String)
            MyBase.New
            ' Me is needed because the parameter shadows the field of the same name; a bare
            ' v_sJobId = v_sJobId would assign the parameter to itself and leave the field
            ' Nothing. The same holds for each assignment in the constructors of this file.
            Me.v_sJobId = v_sJobId
            ' The company ID goes out at body Order 1, after the job ID, whatever order a caller
            ' sets the two fields in.
            Me.v_sCompanyID = v_sCompanyID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CleanupExportSupportJobFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CleanupExportSupportJobFileResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CleanupExportSupportJobFileResult As Boolean
        
        ''' <summary>
        ''' A Boolean cannot be Nothing, so a reply built with this form and never filled reports
        ''' False, indistinguishable from a cleanup that did return False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the service's Boolean reply; no IsNullable is declared for it because a value
        ''' type has a value to write even when unset.
        ''' </summary>
        Public Sub New(ByVal CleanupExportSupportJobFileResult As Boolean)
            MyBase.New
            Me.CleanupExportSupportJobFileResult = CleanupExportSupportJobFileResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CollateParamUpdateInsert", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CollateParamUpdateInsertRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iTaskID As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTaskName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStandardParameter As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSubSearch As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDefValue As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCaption As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMailGroup As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUserID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sReportID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParameter As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public v_iSequence As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFunction As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public v_iDelete As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sOriginalTaskName As String
        
        ''' <summary>
        ''' Builds the message with v_iTaskID, v_iSequence and v_iDelete at 0 and the twelve String
        ''' members at Nothing; a caller that fills only some fields sends 0 for each unset Integer,
        ''' which the receiver cannot tell apart from a deliberate 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the fifteen body members in their Order 0 to 14 sequence. The three Integers sit
        ''' at positions 1, 12 and 14 of the argument list among Strings, and with Option Strict Off
        ''' a number in a String slot, or a String in an Integer slot, compiles with an implicit
        ''' conversion, so a shifted argument still builds and is sent.
        ''' </summary>
        Public Sub New(ByVal v_iTaskID As Integer, ByVal v_sTaskName As String, ByVal v_sStandardParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String, ByVal v_sUserID As String, ByVal v_sReportID As String, ByVal v_sParameter As String, ByVal v_iSequence As Integer, ByVal v_sFunction As String, ByVal v_iDelete As Integer, ByVal v_sOriginalTaskName As String)
            MyBase.New
            ' Task ID and task name travel together, as in DeleteCollateParamSettingRequest, which
            ' sends just this pair.
            Me.v_iTaskID = v_iTaskID
            Me.v_sTaskName = v_sTaskName
            Me.v_sStandardParameter = v_sStandardParameter
            Me.v_sType = v_sType
            Me.v_sSubSearch = v_sSubSearch
            Me.v_sDefValue = v_sDefValue
            Me.v_sCaption = v_sCaption
            Me.v_sMailGroup = v_sMailGroup
            ' v_sUserID sits at Order 8 here, whereas InsertCollateParamSettingRequest sends its
            ' user ID first at Order 0; the two messages do not share a layout even where their
            ' member names match.
            Me.v_sUserID = v_sUserID
            Me.v_sReportID = v_sReportID
            ' v_sParameter, with v_sReportID and v_iSequence, mirrors the three values
            ' InsertCollateParamRequest sends after its task ID.
            Me.v_sParameter = v_sParameter
            Me.v_iSequence = v_iSequence
            Me.v_sFunction = v_sFunction
            ' v_iDelete is an Integer, not a Boolean, so this type does not limit it to two
            ' values; whatever the service expects here is not checked on this side.
            Me.v_iDelete = v_iDelete
            ' The original task name travels as its own value next to v_sTaskName, so one call can
            ' carry both a current and an earlier name.
            Me.v_sOriginalTaskName = v_sOriginalTaskName
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CollateParamUpdateInsertResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CollateParamUpdateInsertResponse
        
        ''' <summary>
        ''' No body members: the reply is an empty wrapper element, so a caller gets no status value
        ''' back from this operation through this type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreateRptTemplate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CreateRptTemplateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptTitle As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTableName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProc As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParam As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDisplay As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sOperator As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sVal As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLink As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFileStream As String
        
        ''' <summary>
        ''' Leaves all eleven String members Nothing; each carries IsNullable, so unset ones still
        ''' appear in the body, as nil elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow body Order 0 to 10. All eleven are Strings, so the compiler cannot
        ''' catch two swapped arguments such as v_sProc and v_sParam; they would simply go out under
        ''' each other's element names.
        ''' </summary>
        Public Sub New(ByVal v_sRptName As String, ByVal v_sRptType As String, ByVal v_sRptTitle As String, ByVal v_sTableName As String, ByVal v_sProc As String, ByVal v_sParam As String, ByVal v_sDisplay As String, ByVal v_sOperator As String, ByVal v_sVal As String, ByVal v_sLink As String, ByVal v_sFileStream As String)
            MyBase.New
            ' The element name v_sRptName set here also appears in DeleteRptTemplateRequest,
            ' GetReportTemplateByNameRequest, SaveUserDefinedRptFileRequest and the user report
            ' messages.
            Me.v_sRptName = v_sRptName
            ' v_sRptType is the same element name DeleteRptTypeRequest, GetReportTypeRequest and
            ' UpdateRptTypeRequest send.
            Me.v_sRptType = v_sRptType
            Me.v_sRptTitle = v_sRptTitle
            Me.v_sTableName = v_sTableName
            Me.v_sProc = v_sProc
            Me.v_sParam = v_sParam
            Me.v_sDisplay = v_sDisplay
            Me.v_sOperator = v_sOperator
            Me.v_sVal = v_sVal
            Me.v_sLink = v_sLink
            ' v_sFileStream is a String, so file content has to be in text form before it is set;
            ' raw bytes cannot be assigned here. SaveUserDefinedRptFileRequest carries a member of
            ' the same name and type.
            Me.v_sFileStream = v_sFileStream
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreateRptTemplateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CreateRptTemplateResponse
        
        ''' <summary>
        ''' Empty reply: the wrapper comes back with no members, so there is nothing to read beyond
        ''' the call returning.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteCollateEmail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteCollateEmailRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_iMailGroup As String
        
        ''' <summary>
        ''' v_iMailGroup is declared As String despite its prefix; it defaults to Nothing, not 0,
        ''' and with IsNullable it is sent as a nil element when unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' With Option Strict Off an Integer argument is accepted here and converted to its text
        ''' form, so passing 5 stores "5".
        ''' </summary>
        Public Sub New(ByVal v_iMailGroup As String)
            MyBase.New
            Me.v_iMailGroup = v_iMailGroup
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteCollateEmailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteCollateEmailResponse
        
        ''' <summary>
        ''' Reply with no members; the delete reports nothing back through this type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteCollateParamSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteCollateParamSettingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iTaskID As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTaskName As String
        
        ''' <summary>
        ''' v_iTaskID starts at 0 and v_sTaskName at Nothing; both go out even when unset, the
        ''' Integer as 0 and the String as a nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sends the task ID and task name as a pair, while GetCollateParamSettingbyTaskIDRequest
        ''' and GetCollateParambyTaskIDRequest send the ID alone.
        ''' </summary>
        Public Sub New(ByVal v_iTaskID As Integer, ByVal v_sTaskName As String)
            MyBase.New
            Me.v_iTaskID = v_iTaskID
            Me.v_sTaskName = v_sTaskName
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteCollateParamSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteCollateParamSettingResponse
        
        ''' <summary>
        ''' Empty reply; no count of removed rows is returned through this type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteProcSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteProcSettingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProc As String
        
        ''' <summary>
        ''' v_sProc is Nothing until set. This message names its member v_sProc, while
        ''' GetProcSettingRequest and SaveProcSettingRequest name theirs v_sProcName, so the element
        ''' names on the wire differ and one cannot be filled from the other by name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sProc As String)
            MyBase.New
            Me.v_sProc = v_sProc
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteProcSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteProcSettingResponse
        
        ''' <summary>
        ''' Empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteReportTableRecord", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteReportTableRecordRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sRepID As String
        
        ''' <summary>
        ''' sRepID carries no v_ prefix; the element goes out named exactly as declared, and XML
        ''' element names are case and spelling sensitive.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the report ID; InsertReportTableRecordRequest uses the same sRepID name as its
        ''' first member.
        ''' </summary>
        Public Sub New(ByVal sRepID As String)
            MyBase.New
            Me.sRepID = sRepID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteReportTableRecordResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteReportTableRecordResponse
        
        ''' <summary>
        ''' Empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteReportWizardRecord", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteReportWizardRecordRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sRepID As String
        
        ''' <summary>
        ''' Same single sRepID member as DeleteReportTableRecordRequest; only the wrapper name
        ''' DeleteReportWizardRecord tells the two operations apart, so one type cannot stand in for
        ''' the other.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The sRepID set here has the same name as the first member of
        ''' InsertReportWizardRecordRequest.
        ''' </summary>
        Public Sub New(ByVal sRepID As String)
            MyBase.New
            Me.sRepID = sRepID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteReportWizardRecordResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteReportWizardRecordResponse
        
        ''' <summary>
        ''' Empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteRptTemplate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteRptTemplateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptName As String
        
        ''' <summary>
        ''' Starts with v_sRptName Nothing, which IsNullable sends as a nil element if the caller
        ''' never sets it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the report name under the same element name CreateRptTemplateRequest uses for it.
        ''' </summary>
        Public Sub New(ByVal v_sRptName As String)
            MyBase.New
            Me.v_sRptName = v_sRptName
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteRptTemplateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteRptTemplateResponse
        
        ''' <summary>
        ''' Empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteRptType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteRptTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptType As String
        
        ''' <summary>
        ''' v_sRptType defaults to Nothing; GetReportTypeRequest and UpdateRptTypeRequest use the
        ''' same element name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the type string as given; nothing in this class checks it against existing types.
        ''' </summary>
        Public Sub New(ByVal v_sRptType As String)
            MyBase.New
            Me.v_sRptType = v_sRptType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteRptTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteRptTypeResponse
        
        ''' <summary>
        ''' Empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ExportSupportData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ExportSupportDataRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtDateFrom As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtDateTo As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCompanyID As String
        
        ''' <summary>
        ''' Both Date members start at Date.MinValue, 1 January of year 1, since a Date cannot be
        ''' Nothing; a request built this way and sent without setting them asks for that date as
        ''' both ends of the range.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow body Order 0 to 3. v_dtDateFrom and v_dtDateTo have the same type, so
        ''' swapping them compiles; nothing in this class checks that the from date is not after the
        ''' to date.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtDateFrom As Date, ByVal v_dtDateTo As Date, ByVal v_sCompanyID As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtDateFrom = v_dtDateFrom
            Me.v_dtDateTo = v_dtDateTo
            ' The same fund, date range and company members, in the same order, open
            ' StartExportSupportJobRequest, which adds v_sRequestedBy and answers with a job
            ' status instead of data.
            Me.v_sCompanyID = v_sCompanyID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ExportSupportDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ExportSupportDataResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ExportSupportDataResult As System.Data.DataSet
        
        ''' <summary>
        ''' ExportSupportDataResult starts as Nothing; with IsNullable a Nothing DataSet is written
        ''' as a nil element, so a reply can carry no DataSet at all and readers have to check for
        ''' that.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference it is given, so later changes to that DataSet by the caller are
        ''' visible through this field; a DataSet writes its own schema along with its data when
        ''' serialized.
        ''' </summary>
        Public Sub New(ByVal ExportSupportDataResult As System.Data.DataSet)
            MyBase.New
            Me.ExportSupportDataResult = ExportSupportDataResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateDailySchedulerReport", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenerateDailySchedulerReportRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sArgument As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public CurrentBizDt As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sErrMsg As String
        
        ''' <summary>
        ''' CurrentBizDt starts at Date.MinValue and the two Strings at Nothing. sErrMsg is sent
        ''' with the request as well as returned in the reply, so whatever the caller puts here goes
        ''' out to the service.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow body Order 0 to 2; a caller has to pass a value for sErrMsg even with
        ''' nothing to say, and Nothing goes out as a nil element.
        ''' </summary>
        Public Sub New(ByVal v_sArgument As String, ByVal CurrentBizDt As Date, ByVal sErrMsg As String)
            MyBase.New
            Me.v_sArgument = v_sArgument
            ' CurrentBizDt has no v_ prefix and is sent under exactly that element name.
            Me.CurrentBizDt = CurrentBizDt
            Me.sErrMsg = sErrMsg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateDailySchedulerReportResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenerateDailySchedulerReportResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GenerateDailySchedulerReportResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sErrMsg As String
        
        ''' <summary>
        ''' The result defaults to False and sErrMsg to Nothing, so an unfilled reply reads as False
        ''' with no message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Pairs the Boolean result with the sErrMsg text from the service; the result sits at
        ''' Order 0 and the message at Order 1.
        ''' </summary>
        Public Sub New(ByVal GenerateDailySchedulerReportResult As Boolean, ByVal sErrMsg As String)
            MyBase.New
            Me.GenerateDailySchedulerReportResult = GenerateDailySchedulerReportResult
            ' This sErrMsg is the reply-side copy; the request's sErrMsg is a separate field on a
            ' separate object, so reading that one does not show what the service sent back.
            Me.sErrMsg = sErrMsg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCollateEmailByMailGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCollateEmailByMailGroupRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_iMailGroup As String
        
        ''' <summary>
        ''' Same String-typed v_iMailGroup as DeleteCollateEmailRequest, starting as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Option Strict Off lets an Integer be passed here and stored as its text.
        ''' </summary>
        Public Sub New(ByVal v_iMailGroup As String)
            MyBase.New
            Me.v_iMailGroup = v_iMailGroup
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCollateEmailByMailGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCollateEmailByMailGroupResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCollateEmailByMailGroupResult As dsCALSAVOGeneral._RptMailListDataTable
        
        ''' <summary>
        ''' The result is a typed table from dsCALSAVOGeneral; it starts as Nothing, and a nil
        ''' element on the wire leaves it Nothing, which callers must check before reading rows.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference as given; no copy is made here.
        ''' </summary>
        Public Sub New(ByVal GetCollateEmailByMailGroupResult As dsCALSAVOGeneral._RptMailListDataTable)
            MyBase.New
            Me.GetCollateEmailByMailGroupResult = GetCollateEmailByMailGroupResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCollateParamSettingbyTaskID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCollateParamSettingbyTaskIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iTaskID As Integer
        
        ''' <summary>
        ''' v_iTaskID starts at 0, so sending this bare asks for task 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the task ID only; the matching reply carries a _CollateParamSettingDataTable.
        ''' </summary>
        Public Sub New(ByVal v_iTaskID As Integer)
            MyBase.New
            Me.v_iTaskID = v_iTaskID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCollateParamSettingbyTaskIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCollateParamSettingbyTaskIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCollateParamSettingbyTaskIDResult As dsCALSAVOGeneral._CollateParamSettingDataTable
        
        ''' <summary>
        ''' The result starts as Nothing; a nil element on the wire leaves it so, which a caller has
        ''' to check before reading rows.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the _CollateParamSettingDataTable reference it receives.
        ''' </summary>
        Public Sub New(ByVal GetCollateParamSettingbyTaskIDResult As dsCALSAVOGeneral._CollateParamSettingDataTable)
            MyBase.New
            Me.GetCollateParamSettingbyTaskIDResult = GetCollateParamSettingbyTaskIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCollateParambyTaskID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCollateParambyTaskIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iTaskID As Integer
        
        ''' <summary>
        ''' Same single Integer layout as GetCollateParamSettingbyTaskIDRequest; only the wrapper
        ''' name differs, and that name is what selects the operation.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the task ID; the reply to this one carries a _CollateParamDataTable rather than
        ''' the setting table.
        ''' </summary>
        Public Sub New(ByVal v_iTaskID As Integer)
            MyBase.New
            Me.v_iTaskID = v_iTaskID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCollateParambyTaskIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCollateParambyTaskIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCollateParambyTaskIDResult As dsCALSAVOGeneral._CollateParamDataTable
        
        ''' <summary>
        ''' Starts with no table; the reply's _CollateParamDataTable replaces Nothing only when the
        ''' service sends one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given table reference.
        ''' </summary>
        Public Sub New(ByVal GetCollateParambyTaskIDResult As dsCALSAVOGeneral._CollateParamDataTable)
            MyBase.New
            Me.GetCollateParambyTaskIDResult = GetCollateParambyTaskIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetColumnList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetColumnListRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sName As String
        
        ''' <summary>
        ''' v_sName defaults to Nothing and is the only value this request sends.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the single name argument; nothing here checks that it is non-empty or trims it.
        ''' </summary>
        Public Sub New(ByVal v_sName As String)
            MyBase.New
            Me.v_sName = v_sName
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetColumnListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetColumnListResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetColumnListResult As System.Data.DataTable
        
        ''' <summary>
        ''' The result is an untyped DataTable, so its column set is whatever the service sends with
        ''' it; a DataTable writes its schema along with its rows.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps a reference to the table passed in.
        ''' </summary>
        Public Sub New(ByVal GetColumnListResult As System.Data.DataTable)
            MyBase.New
            Me.GetColumnListResult = GetColumnListResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetConnectionInfo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetConnectionInfoRequest
        
        ''' <summary>
        ''' No body members: the request is just the GetConnectionInfo wrapper element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetConnectionInfoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetConnectionInfoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public GetConnectionInfoResult() As String
        
        ''' <summary>
        ''' The result uses XmlArray rather than XmlElement, so the strings travel as child items
        ''' under one wrapper element; IsNullable lets a Nothing array go out as nil, which reads
        ''' back as Nothing, while an empty array reads back as an empty array.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference itself, so later edits to the caller's array show up in the
        ''' message.
        ''' </summary>
        Public Sub New(ByVal GetConnectionInfoResult() As String)
            MyBase.New
            Me.GetConnectionInfoResult = GetConnectionInfoResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDxReportTreeList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDxReportTreeListRequest
        
        ''' <summary>
        ''' Empty request: the tree list takes no arguments.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDxReportTreeListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDxReportTreeListResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetDxReportTreeListResult As dsClReportWizard._ReportWizardTreeDataTable
        
        ''' <summary>
        ''' The reply table type _ReportWizardTreeDataTable is shared with
        ''' GetDxReportTreeListWithPermissionResponse, GetReportWizardTreeResponse and
        ''' GetReportWizardTreeWithPermissionResponse, so code reading one of them can read the
        ''' others.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the tree table reference.
        ''' </summary>
        Public Sub New(ByVal GetDxReportTreeListResult As dsClReportWizard._ReportWizardTreeDataTable)
            MyBase.New
            Me.GetDxReportTreeListResult = GetDxReportTreeListResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDxReportTreeListWithPermission", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDxReportTreeListWithPermissionRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public UserId As String
        
        ''' <summary>
        ''' UserId is spelled with a capital U here, while GetReportWizardTreeWithPermissionRequest
        ''' uses userId; XML element names are case-sensitive, so the two do not interchange.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the user ID as sent; an empty string and Nothing go out differently, the latter as
        ''' a nil element.
        ''' </summary>
        Public Sub New(ByVal UserId As String)
            MyBase.New
            Me.UserId = UserId
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDxReportTreeListWithPermissionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDxReportTreeListWithPermissionResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetDxReportTreeListWithPermissionResult As dsClReportWizard._ReportWizardTreeDataTable
        
        ''' <summary>
        ''' Starts with no tree table; the type is the same as in the GetDxReportTreeList reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given table reference.
        ''' </summary>
        Public Sub New(ByVal GetDxReportTreeListWithPermissionResult As dsClReportWizard._ReportWizardTreeDataTable)
            MyBase.New
            Me.GetDxReportTreeListWithPermissionResult = GetDxReportTreeListWithPermissionResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDynamicReportData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDynamicReportDataRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iType As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTableName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sColList As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParamList As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParamValList As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sOperatorList As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sGroupByList As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sOrderList As String
        
        ''' <summary>
        ''' v_iType starts at 0 and the seven String members at Nothing, so an unset v_iType sends
        ''' type 0 and each unset list goes out as a nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes v_iType and seven Strings in body Order 0 to 7; each list member is one String, so
        ''' if several items are meant they must already be joined into that single String by the
        ''' caller.
        ''' </summary>
        Public Sub New(ByVal v_iType As Integer, ByVal v_sTableName As String, ByVal v_sColList As String, ByVal v_sParamList As String, ByVal v_sParamValList As String, ByVal v_sOperatorList As String, ByVal v_sGroupByList As String, ByVal v_sOrderList As String)
            MyBase.New
            Me.v_iType = v_iType
            ' v_sTableName follows the type at Order 1; CreateRptTemplateRequest also sends a
            ' v_sTableName.
            Me.v_sTableName = v_sTableName
            Me.v_sColList = v_sColList
            ' v_sParamList, v_sParamValList and v_sOperatorList are separate Strings; nothing in
            ' this class checks that they hold matching numbers of items.
            Me.v_sParamList = v_sParamList
            Me.v_sParamValList = v_sParamValList
            Me.v_sOperatorList = v_sOperatorList
            ' The group-by and order lists come last, at Order 6 and 7.
            Me.v_sGroupByList = v_sGroupByList
            Me.v_sOrderList = v_sOrderList
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDynamicReportDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDynamicReportDataResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetDynamicReportDataResult As System.Data.DataTable
        
        ''' <summary>
        ''' Untyped DataTable result, Nothing until the reply fills it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference as given.
        ''' </summary>
        Public Sub New(ByVal GetDynamicReportDataResult As System.Data.DataTable)
            MyBase.New
            Me.GetDynamicReportDataResult = GetDynamicReportDataResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetExportSupportJobStatus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetExportSupportJobStatusRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sJobId As String
        
        ''' <summary>
        ''' Starts with v_sJobId Nothing; a status request sent this way names no job.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the job ID to look up, the JobId taken from an earlier
        ''' StartExportSupportJobResult.
        ''' </summary>
        Public Sub New(ByVal v_sJobId As String)
            MyBase.New
            Me.v_sJobId = v_sJobId
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetExportSupportJobStatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetExportSupportJobStatusResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetExportSupportJobStatusResult As ExportSupportJobStatus
        
        ''' <summary>
        ''' The reply is an ExportSupportJobStatus, the same type StartExportSupportJobResponse
        ''' returns, so both replies are read the same way.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the status object reference; JobId and Status are then read from it.
        ''' </summary>
        Public Sub New(ByVal GetExportSupportJobStatusResult As ExportSupportJobStatus)
            MyBase.New
            Me.GetExportSupportJobStatusResult = GetExportSupportJobStatusResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetProcSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetProcSettingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProcName As String
        
        ''' <summary>
        ''' v_sProcName starts as Nothing; SaveProcSettingRequest uses the same element name,
        ''' DeleteProcSettingRequest uses v_sProc.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the proc name as the single body member.
        ''' </summary>
        Public Sub New(ByVal v_sProcName As String)
            MyBase.New
            Me.v_sProcName = v_sProcName
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetProcSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetProcSettingResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetProcSettingResult As dsClReportWizard.aaDORDAVIORptUserRptProcSettingDataTable
        
        ''' <summary>
        ''' The reply table type is aaDORDAVIORptUserRptProcSettingDataTable from dsClReportWizard,
        ''' Nothing until a table arrives.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference.
        ''' </summary>
        Public Sub New(ByVal GetProcSettingResult As dsClReportWizard.aaDORDAVIORptUserRptProcSettingDataTable)
            MyBase.New
            Me.GetProcSettingResult = GetProcSettingResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRepWizardLookUp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRepWizardLookUpRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public qRepID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSelectTop As String
        
        ''' <summary>
        ''' Both members start as Nothing. v_sSelectTop is a String, not an Integer, so a count put
        ''' here travels as text, and Option Strict Off lets an Integer argument convert to it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes qRepID first, then v_sSelectTop, matching body Order 0 and 1; both are Strings, so
        ''' swapping them compiles.
        ''' </summary>
        Public Sub New(ByVal qRepID As String, ByVal v_sSelectTop As String)
            MyBase.New
            Me.qRepID = qRepID
            Me.v_sSelectTop = v_sSelectTop
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRepWizardLookUpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRepWizardLookUpResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetRepWizardLookUpResult As dsCALSAVOGeneral.paaDORDAVIORepWizLookUpDataTable
        
        ''' <summary>
        ''' The reply holds a paaDORDAVIORepWizLookUpDataTable, the same type
        ''' GetRepWizardLookUpCompletedEventArgs.Result casts to.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the lookup table reference.
        ''' </summary>
        Public Sub New(ByVal GetRepWizardLookUpResult As dsCALSAVOGeneral.paaDORDAVIORepWizLookUpDataTable)
            MyBase.New
            Me.GetRepWizardLookUpResult = GetRepWizardLookUpResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportPathByRepID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReportPathByRepIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRepID As String
        
        ''' <summary>
        ''' v_sRepID starts as Nothing and is sent as nil if never set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the report ID; GetaaDORDAVIORptQueryCalsavoByRepIDRequest uses the same v_sRepID
        ''' element name.
        ''' </summary>
        Public Sub New(ByVal v_sRepID As String)
            MyBase.New
            Me.v_sRepID = v_sRepID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportPathByRepIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReportPathByRepIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetReportPathByRepIDResult As String
        
        ''' <summary>
        ''' The reply is a single String path; Nothing and an empty string are distinct here, the
        ''' first arriving as a nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the path string.
        ''' </summary>
        Public Sub New(ByVal GetReportPathByRepIDResult As String)
            MyBase.New
            Me.GetReportPathByRepIDResult = GetReportPathByRepIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportQueryData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReportQueryDataRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sQuery As String
        
        ''' <summary>
        ''' v_sQuery starts as Nothing and carries the whole query text as one String.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the query text as the single body member.
        ''' </summary>
        Public Sub New(ByVal v_sQuery As String)
            MyBase.New
            Me.v_sQuery = v_sQuery
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportQueryDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReportQueryDataResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetReportQueryDataResult As dsClReportWizard.RepQueryDataTable
        
        ''' <summary>
        ''' The reply table is dsClReportWizard.RepQueryDataTable, Nothing until filled.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference.
        ''' </summary>
        Public Sub New(ByVal GetReportQueryDataResult As dsClReportWizard.RepQueryDataTable)
            MyBase.New
            Me.GetReportQueryDataResult = GetReportQueryDataResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportTemplateByName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReportTemplateByNameRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptName As String
        
        ''' <summary>
        ''' Same v_sRptName element as the other template messages, Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the report name to look up.
        ''' </summary>
        Public Sub New(ByVal v_sRptName As String)
            MyBase.New
            Me.v_sRptName = v_sRptName
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportTemplateByNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReportTemplateByNameResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetReportTemplateByNameResult As dsCALSAVOGeneral.aaDORDAVIORptWizardTemplateSaveDataTable
        
        ''' <summary>
        ''' The reply table is aaDORDAVIORptWizardTemplateSaveDataTable from dsCALSAVOGeneral.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference.
        ''' </summary>
        Public Sub New(ByVal GetReportTemplateByNameResult As dsCALSAVOGeneral.aaDORDAVIORptWizardTemplateSaveDataTable)
            MyBase.New
            Me.GetReportTemplateByNameResult = GetReportTemplateByNameResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReportTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptType As String
        
        ''' <summary>
        ''' v_sRptType starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the report type string as the single body member.
        ''' </summary>
        Public Sub New(ByVal v_sRptType As String)
            MyBase.New
            Me.v_sRptType = v_sRptType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReportTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetReportTypeResult As dsCALSAVOGeneral.paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable
        
        ''' <summary>
        ''' The reply is paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable; UpdateRptTypeRequest
        ''' sends a v_sAssociate value alongside the same v_sRptType name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference.
        ''' </summary>
        Public Sub New(ByVal GetReportTypeResult As dsCALSAVOGeneral.paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable)
            MyBase.New
            Me.GetReportTypeResult = GetReportTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportWizardRecord", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReportWizardRecordRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public qRepID As String
        
        ''' <summary>
        ''' qRepID starts as Nothing; GetRepWizardLookUpRequest uses the same qRepID name as its
        ''' first member.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the report ID as the single body member.
        ''' </summary>
        Public Sub New(ByVal qRepID As String)
            MyBase.New
            Me.qRepID = qRepID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportWizardRecordResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReportWizardRecordResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetReportWizardRecordResult As dsCALSAVOGeneral.aaDORDAVIORepWizCalsavoDataTable
        
        ''' <summary>
        ''' The reply table aaDORDAVIORepWizCalsavoDataTable is the type
        ''' GetReportWizardRecordCompletedEventArgs.Result casts to.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the record table reference.
        ''' </summary>
        Public Sub New(ByVal GetReportWizardRecordResult As dsCALSAVOGeneral.aaDORDAVIORepWizCalsavoDataTable)
            MyBase.New
            Me.GetReportWizardRecordResult = GetReportWizardRecordResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportWizardTree", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReportWizardTreeRequest
        
        ''' <summary>
        ''' Empty request for the tree; no user is sent, unlike
        ''' GetReportWizardTreeWithPermissionRequest.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportWizardTreeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReportWizardTreeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetReportWizardTreeResult As dsClReportWizard._ReportWizardTreeDataTable
        
        ''' <summary>
        ''' The reply table type matches the one GetReportWizardTreeCompletedEventArgs.Result casts
        ''' to.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the tree table reference.
        ''' </summary>
        Public Sub New(ByVal GetReportWizardTreeResult As dsClReportWizard._ReportWizardTreeDataTable)
            MyBase.New
            Me.GetReportWizardTreeResult = GetReportWizardTreeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportWizardTreeWithPermission", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReportWizardTreeWithPermissionRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public userId As String
        
        ''' <summary>
        ''' userId is in lower camel case and is sent under exactly that element name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the user ID; Nothing goes out as a nil element.
        ''' </summary>
        Public Sub New(ByVal userId As String)
            MyBase.New
            Me.userId = userId
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportWizardTreeWithPermissionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReportWizardTreeWithPermissionResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetReportWizardTreeWithPermissionResult As dsClReportWizard._ReportWizardTreeDataTable
        
        ''' <summary>
        ''' Same tree table type as the other three tree replies;
        ''' GetReportWizardTreeWithPermissionCompletedEventArgs.Result casts to it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the tree table reference.
        ''' </summary>
        Public Sub New(ByVal GetReportWizardTreeWithPermissionResult As dsClReportWizard._ReportWizardTreeDataTable)
            MyBase.New
            Me.GetReportWizardTreeWithPermissionResult = GetReportWizardTreeWithPermissionResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRptDataDependencyList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRptDataDependencyListRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSPName As String
        
        ''' <summary>
        ''' v_sRptName and v_sSPName both start Nothing and both are sent, as nil elements if unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow Order 0 then 1; both are Strings, so swapping the report name and the
        ''' SP name compiles.
        ''' </summary>
        Public Sub New(ByVal v_sRptName As String, ByVal v_sSPName As String)
            MyBase.New
            Me.v_sRptName = v_sRptName
            Me.v_sSPName = v_sSPName
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRptDataDependencyListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRptDataDependencyListResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetRptDataDependencyListResult As dsCALSAVOGeneral.aaDORDAVIORptDataDependencyListDataTable
        
        ''' <summary>
        ''' The reply is aaDORDAVIORptDataDependencyListDataTable, the same type ReportTrackRequest
        ''' and ReportTrackResponse carry as r_DT, so a table read here has the right type to pass
        ''' to ReportTrack.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the dependency table reference.
        ''' </summary>
        Public Sub New(ByVal GetRptDataDependencyListResult As dsCALSAVOGeneral.aaDORDAVIORptDataDependencyListDataTable)
            MyBase.New
            Me.GetRptDataDependencyListResult = GetRptDataDependencyListResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnGroupedReport", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnGroupedReportRequest
        
        ''' <summary>
        ''' Empty request with no arguments.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnGroupedReportResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnGroupedReportResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUnGroupedReportResult As dsCALSAVOGeneral.paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable
        
        ''' <summary>
        ''' The reply is paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable, Nothing until
        ''' filled.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference.
        ''' </summary>
        Public Sub New(ByVal GetUnGroupedReportResult As dsCALSAVOGeneral.paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable)
            MyBase.New
            Me.GetUnGroupedReportResult = GetUnGroupedReportResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserDefinedReportList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUserDefinedReportListRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sListType As String
        
        ''' <summary>
        ''' v_sListType starts as Nothing and is the only selector this request sends.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the list type string.
        ''' </summary>
        Public Sub New(ByVal v_sListType As String)
            MyBase.New
            Me.v_sListType = v_sListType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserDefinedReportListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUserDefinedReportListResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUserDefinedReportListResult As dsClReportWizard.paaDORDAVIORptWizardTemplateSaveGetListDataTable
        
        ''' <summary>
        ''' The reply table paaDORDAVIORptWizardTemplateSaveGetListDataTable comes from
        ''' dsClReportWizard, whereas GetReportTemplateByNameResponse uses the
        ''' aaDORDAVIORptWizardTemplateSaveDataTable of dsCALSAVOGeneral.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the list table reference.
        ''' </summary>
        Public Sub New(ByVal GetUserDefinedReportListResult As dsClReportWizard.paaDORDAVIORptWizardTemplateSaveGetListDataTable)
            MyBase.New
            Me.GetUserDefinedReportListResult = GetUserDefinedReportListResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUserListRequest
        
        ''' <summary>
        ''' Empty request with no arguments.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUserListResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUserListResult As System.Data.DataTable
        
        ''' <summary>
        ''' Untyped DataTable reply, Nothing until filled.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference.
        ''' </summary>
        Public Sub New(ByVal GetUserListResult As System.Data.DataTable)
            MyBase.New
            Me.GetUserListResult = GetUserListResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIORptQueryCalsavoByRepID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIORptQueryCalsavoByRepIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRepID As String
        
        ''' <summary>
        ''' v_sRepID starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the report ID under the same name GetReportPathByRepIDRequest uses.
        ''' </summary>
        Public Sub New(ByVal v_sRepID As String)
            MyBase.New
            Me.v_sRepID = v_sRepID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIORptQueryCalsavoByRepIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIORptQueryCalsavoByRepIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaDORDAVIORptQueryCalsavoByRepIDResult As dsClReportWizard.aaDORDAVIORptQueryCalsavoDataTable
        
        ''' <summary>
        ''' The reply is dsClReportWizard.aaDORDAVIORptQueryCalsavoDataTable.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the query table reference.
        ''' </summary>
        Public Sub New(ByVal GetaaDORDAVIORptQueryCalsavoByRepIDResult As dsClReportWizard.aaDORDAVIORptQueryCalsavoDataTable)
            MyBase.New
            Me.GetaaDORDAVIORptQueryCalsavoByRepIDResult = GetaaDORDAVIORptQueryCalsavoByRepIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertCollateEmail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class InsertCollateEmailRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMailGroup As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDesc As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEmail As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sType As String
        
        ''' <summary>
        ''' All four Strings start Nothing; unlike UpdateCollateEmailRequest this message carries no
        ''' v_sOriginalMailGroup.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments in Order 0 to 3: mail group, description, email, type; all are Strings, so
        ''' order mistakes compile.
        ''' </summary>
        Public Sub New(ByVal v_sMailGroup As String, ByVal v_sDesc As String, ByVal v_sEmail As String, ByVal v_sType As String)
            MyBase.New
            Me.v_sMailGroup = v_sMailGroup
            Me.v_sDesc = v_sDesc
            ' v_sEmail is one String; nothing in this class checks its format.
            Me.v_sEmail = v_sEmail
            Me.v_sType = v_sType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertCollateEmailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class InsertCollateEmailResponse
        
        ''' <summary>
        ''' Empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertCollateParam", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class InsertCollateParamRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iTaskID As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sReportID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParameter As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_iSequence As Integer
        
        ''' <summary>
        ''' v_iTaskID and v_iSequence start at 0, the two Strings at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow Order 0 to 3 with the Integers first and last; a String passed for
        ''' either Integer compiles under Option Strict Off and is converted at run time, failing
        ''' there if it is not numeric.
        ''' </summary>
        Public Sub New(ByVal v_iTaskID As Integer, ByVal v_sReportID As String, ByVal v_sParameter As String, ByVal v_iSequence As Integer)
            MyBase.New
            Me.v_iTaskID = v_iTaskID
            Me.v_sReportID = v_sReportID
            Me.v_sParameter = v_sParameter
            Me.v_iSequence = v_iSequence
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertCollateParamResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class InsertCollateParamResponse
        
        ''' <summary>
        ''' Empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertCollateParamSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class InsertCollateParamSettingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUserID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTaskName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStandardParameter As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSubSearch As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDefValue As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCaption As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMailGroup As String
        
        ''' <summary>
        ''' All eight Strings start Nothing; no task ID is sent, unlike
        ''' UpdateCollateParamSettingRequest, which adds v_iTaskID at Order 7.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_sUserID comes first here, at Order 0, while CollateParamUpdateInsertRequest puts its
        ''' user ID at Order 8, so the argument lists are not interchangeable.
        ''' </summary>
        Public Sub New(ByVal v_sUserID As String, ByVal v_sTaskName As String, ByVal v_sStandardParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String)
            MyBase.New
            Me.v_sUserID = v_sUserID
            Me.v_sTaskName = v_sTaskName
            Me.v_sStandardParameter = v_sStandardParameter
            Me.v_sType = v_sType
            Me.v_sSubSearch = v_sSubSearch
            Me.v_sDefValue = v_sDefValue
            Me.v_sCaption = v_sCaption
            Me.v_sMailGroup = v_sMailGroup
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertCollateParamSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class InsertCollateParamSettingResponse
        
        ''' <summary>
        ''' Empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertReportTableRecord", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class InsertReportTableRecordRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sRepID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sTableName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sQuery As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public KeyinDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public KeyInBy As String
        
        ''' <summary>
        ''' KeyinDate starts at Date.MinValue, 1 January of year 1, and is sent as that date if
        ''' never set; the five Strings start Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments in Order 0 to 5; KeyinDate and KeyInBy are capitalised differently and each
        ''' goes out under exactly its own spelling.
        ''' </summary>
        Public Sub New(ByVal sRepID As String, ByVal sTableName As String, ByVal sQuery As String, ByVal sType As String, ByVal KeyinDate As Date, ByVal KeyInBy As String)
            MyBase.New
            Me.sRepID = sRepID
            Me.sTableName = sTableName
            Me.sQuery = sQuery
            Me.sType = sType
            ' The caller supplies KeyinDate; this class does not stamp the current time.
            Me.KeyinDate = KeyinDate
            Me.KeyInBy = KeyInBy
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertReportTableRecordResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class InsertReportTableRecordResponse
        
        ''' <summary>
        ''' Empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertReportWizardRecord", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class InsertReportWizardRecordRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sRepID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sRepDesc As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sCaption As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sCtlType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sDefValue As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sParamName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sRepPath As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sSubSearch As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sVisible As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public KeyinDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public KeyInBy As String
        
        ''' <summary>
        ''' KeyinDate starts at Date.MinValue and the ten String members at Nothing. sRepPath is
        ''' also the reply's only member, so the value sent here and the one returned can differ.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow body Order 0 to 10; KeyinDate, at position 10, is the only non-String.
        ''' </summary>
        Public Sub New(ByVal sRepID As String, ByVal sRepDesc As String, ByVal sCaption As String, ByVal sCtlType As String, ByVal sDefValue As String, ByVal sParamName As String, ByVal sRepPath As String, ByVal sSubSearch As String, ByVal sVisible As String, ByVal KeyinDate As Date, ByVal KeyInBy As String)
            MyBase.New
            Me.sRepID = sRepID
            Me.sRepDesc = sRepDesc
            Me.sCaption = sCaption
            Me.sCtlType = sCtlType
            Me.sDefValue = sDefValue
            Me.sParamName = sParamName
            Me.sRepPath = sRepPath
            Me.sSubSearch = sSubSearch
            ' sVisible is a String, not a Boolean, so whatever flag it holds travels as text.
            Me.sVisible = sVisible
            Me.KeyinDate = KeyinDate
            Me.KeyInBy = KeyInBy
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertReportWizardRecordResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class InsertReportWizardRecordResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sRepPath As String
        
        ''' <summary>
        ''' sRepPath starts as Nothing; it is the value
        ''' InsertReportWizardRecordCompletedEventArgs.sRepPath reads back.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned path.
        ''' </summary>
        Public Sub New(ByVal sRepPath As String)
            MyBase.New
            Me.sRepPath = sRepPath
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PortfolioTrnDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class PortfolioTrnDetailsRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrp As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        ''' <summary>
        ''' v_dtValDate starts at Date.MinValue, so an unset valuation date goes out as 1 January of
        ''' year 1.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Date first, then fund group and product type at Order 1 and 2.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date, ByVal v_sFundGrp As String, ByVal v_sProductType As String)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
            Me.v_sFundGrp = v_sFundGrp
            Me.v_sProductType = v_sProductType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PortfolioTrnDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class PortfolioTrnDetailsResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public PortfolioTrnDetailsResult As DsProBndBo.sp_RPTMSTTRNDetailsDataTable
        
        ''' <summary>
        ''' The result type sp_RPTMSTTRNDetailsDataTable comes from DsProBndBo, the same dataset
        ''' that declares sp_RPTMSTTRNDetailsRowChangeEventHandler.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the details table reference.
        ''' </summary>
        Public Sub New(ByVal PortfolioTrnDetailsResult As DsProBndBo.sp_RPTMSTTRNDetailsDataTable)
            MyBase.New
            Me.PortfolioTrnDetailsResult = PortfolioTrnDetailsResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReportTrack", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReportTrackRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFunction As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_DT As dsCALSAVOGeneral.aaDORDAVIORptDataDependencyListDataTable
        
        ''' <summary>
        ''' v_sFunction and r_DT start as Nothing; r_DT also appears in the reply, so a table
        ''' travels to the service and a table comes back under the same name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the function string and the dependency table; the table reference is stored, not
        ''' copied, until the request is serialized.
        ''' </summary>
        Public Sub New(ByVal v_sFunction As String, ByVal r_DT As dsCALSAVOGeneral.aaDORDAVIORptDataDependencyListDataTable)
            MyBase.New
            Me.v_sFunction = v_sFunction
            Me.r_DT = r_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReportTrackResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReportTrackResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_DT As dsCALSAVOGeneral.aaDORDAVIORptDataDependencyListDataTable
        
        ''' <summary>
        ''' r_DT in the reply is a separate field from the request's r_DT; a caller wanting the
        ''' service's version has to read it from here.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned table reference.
        ''' </summary>
        Public Sub New(ByVal r_DT As dsCALSAVOGeneral.aaDORDAVIORptDataDependencyListDataTable)
            MyBase.New
            Me.r_DT = r_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveProcSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveProcSettingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProcName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExternalLink As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParam As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAutoValue As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPath As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTemplate As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFileFormat As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDefValue As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCaption As String
        
        ''' <summary>
        ''' All ten Strings start Nothing and each is sent, as nil when unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments in body Order 0 to 9, all Strings; v_sPath, v_sTemplate and v_sFileFormat sit
        ''' next to each other, so a slip among them compiles.
        ''' </summary>
        Public Sub New(ByVal v_sProcName As String, ByVal v_sType As String, ByVal v_sExternalLink As String, ByVal v_sParam As String, ByVal v_sAutoValue As String, ByVal v_sPath As String, ByVal v_sTemplate As String, ByVal v_sFileFormat As String, ByVal v_sDefValue As String, ByVal v_sCaption As String)
            MyBase.New
            Me.v_sProcName = v_sProcName
            Me.v_sType = v_sType
            Me.v_sExternalLink = v_sExternalLink
            Me.v_sParam = v_sParam
            Me.v_sAutoValue = v_sAutoValue
            Me.v_sPath = v_sPath
            Me.v_sTemplate = v_sTemplate
            Me.v_sFileFormat = v_sFileFormat
            Me.v_sDefValue = v_sDefValue
            Me.v_sCaption = v_sCaption
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveProcSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveProcSettingResponse
        
        ''' <summary>
        ''' Empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveReportGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveReportGroupRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT_ReportList As System.Data.DataTable
        
        ''' <summary>
        ''' Both DataTables start as Nothing and are sent as nil elements if unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both table references; v_DT comes first at Order 0 and v_DT_ReportList second,
        ''' and both are DataTable, so swapping them compiles.
        ''' </summary>
        Public Sub New(ByVal v_DT As System.Data.DataTable, ByVal v_DT_ReportList As System.Data.DataTable)
            MyBase.New
            Me.v_DT = v_DT
            Me.v_DT_ReportList = v_DT_ReportList
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveReportGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveReportGroupResponse
        
        ''' <summary>
        ''' Empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveUserDefinedRptFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveUserDefinedRptFileRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFileStream As String
        
        ''' <summary>
        ''' v_sRptName and v_sFileStream start Nothing; the stream is a String, so its content must
        ''' be text before it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Uses the same two element names CreateRptTemplateRequest uses for the report name and
        ''' the file stream.
        ''' </summary>
        Public Sub New(ByVal v_sRptName As String, ByVal v_sFileStream As String)
            MyBase.New
            Me.v_sRptName = v_sRptName
            Me.v_sFileStream = v_sFileStream
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveUserDefinedRptFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveUserDefinedRptFileResponse
        
        ''' <summary>
        ''' Empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SplitReportPreviewByKeyAndExport", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SplitReportPreviewByKeyAndExportRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParamName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_arrParamValue As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPath As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExportFormat As String
        
        ''' <summary>
        ''' All five Strings start Nothing; v_arrParamValue is declared as a single String despite
        ''' its prefix.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow Order 0 to 4: report ID, parameter name, parameter value, path, export
        ''' format.
        ''' </summary>
        Public Sub New(ByVal v_sRptID As String, ByVal v_sParamName As String, ByVal v_arrParamValue As String, ByVal v_sPath As String, ByVal v_sExportFormat As String)
            MyBase.New
            Me.v_sRptID = v_sRptID
            Me.v_sParamName = v_sParamName
            Me.v_arrParamValue = v_arrParamValue
            Me.v_sPath = v_sPath
            Me.v_sExportFormat = v_sExportFormat
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SplitReportPreviewByKeyAndExportResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SplitReportPreviewByKeyAndExportResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SplitReportPreviewByKeyAndExportResult As Integer
        
        ''' <summary>
        ''' The reply is an Integer that starts at 0, so an unfilled reply reads as 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the Integer result.
        ''' </summary>
        Public Sub New(ByVal SplitReportPreviewByKeyAndExportResult As Integer)
            MyBase.New
            Me.SplitReportPreviewByKeyAndExportResult = SplitReportPreviewByKeyAndExportResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StartExportSupportJob", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class StartExportSupportJobRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtDateFrom As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtDateTo As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCompanyID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRequestedBy As String
        
        ''' <summary>
        ''' Same first four members and order as ExportSupportDataRequest, plus v_sRequestedBy at
        ''' Order 4; the two Dates start at Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order matches ExportSupportDataRequest's constructor with v_sRequestedBy
        ''' appended, so a call moves between the two by adding or dropping the last argument.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtDateFrom As Date, ByVal v_dtDateTo As Date, ByVal v_sCompanyID As String, ByVal v_sRequestedBy As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtDateFrom = v_dtDateFrom
            Me.v_dtDateTo = v_dtDateTo
            Me.v_sCompanyID = v_sCompanyID
            ' v_sRequestedBy is the member ExportSupportDataRequest lacks.
            Me.v_sRequestedBy = v_sRequestedBy
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StartExportSupportJobResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class StartExportSupportJobResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StartExportSupportJobResult As ExportSupportJobStatus
        
        ''' <summary>
        ''' The reply starts with no status object; a nil element leaves it Nothing, so callers must
        ''' check it before reading JobId.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the ExportSupportJobStatus whose JobId feeds later
        ''' GetExportSupportJobStatusRequest and CleanupExportSupportJobFileRequest messages.
        ''' </summary>
        Public Sub New(ByVal StartExportSupportJobResult As ExportSupportJobStatus)
            MyBase.New
            Me.StartExportSupportJobResult = StartExportSupportJobResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCollateEmail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateCollateEmailRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMailGroup As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDesc As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEmail As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sOriginalMailGroup As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sType As String
        
        ''' <summary>
        ''' All five Strings start Nothing, including v_sOriginalMailGroup, which
        ''' InsertCollateEmailRequest does not have.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The original mail group is the fourth argument, between v_sEmail and v_sType, not next
        ''' to v_sMailGroup; swapping any two of these Strings compiles.
        ''' </summary>
        Public Sub New(ByVal v_sMailGroup As String, ByVal v_sDesc As String, ByVal v_sEmail As String, ByVal v_sOriginalMailGroup As String, ByVal v_sType As String)
            MyBase.New
            Me.v_sMailGroup = v_sMailGroup
            Me.v_sDesc = v_sDesc
            Me.v_sEmail = v_sEmail
            ' v_sOriginalMailGroup travels separately from v_sMailGroup, so one message can carry
            ' two group names.
            Me.v_sOriginalMailGroup = v_sOriginalMailGroup
            Me.v_sType = v_sType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCollateEmailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateCollateEmailResponse
        
        ''' <summary>
        ''' Empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCollateParamSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateCollateParamSettingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTaskName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParameter As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSubSearch As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDefValue As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCaption As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMailGroup As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public v_iTaskID As Integer
        
        ''' <summary>
        ''' v_iTaskID starts at 0 and sits last, at Order 7, unlike the Delete and Get collate
        ''' messages, which put the task ID first.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The Integer task ID is the last argument; with Option Strict Off a String passed there
        ''' compiles and is converted at run time.
        ''' </summary>
        Public Sub New(ByVal v_sTaskName As String, ByVal v_sParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String, ByVal v_iTaskID As Integer)
            MyBase.New
            Me.v_sTaskName = v_sTaskName
            Me.v_sParameter = v_sParameter
            Me.v_sType = v_sType
            Me.v_sSubSearch = v_sSubSearch
            Me.v_sDefValue = v_sDefValue
            Me.v_sCaption = v_sCaption
            Me.v_sMailGroup = v_sMailGroup
            Me.v_iTaskID = v_iTaskID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCollateParamSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateCollateParamSettingResponse
        
        ''' <summary>
        ''' Empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateRptType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateRptTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDesc As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAssociate As String
        
        ''' <summary>
        ''' v_sRptType, v_sDesc and v_sAssociate start Nothing; the type element name matches
        ''' GetReportTypeRequest and DeleteRptTypeRequest.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow Order 0 to 2, all Strings.
        ''' </summary>
        Public Sub New(ByVal v_sRptType As String, ByVal v_sDesc As String, ByVal v_sAssociate As String)
            MyBase.New
            Me.v_sRptType = v_sRptType
            Me.v_sDesc = v_sDesc
            Me.v_sAssociate = v_sAssociate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateRptTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateRptTypeResponse
        
        ''' <summary>
        ''' Empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UserReportParamTag", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UserReportParamTagRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParamList As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParamTag As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sControl As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDefVal As String
        
        ''' <summary>
        ''' All five Strings start Nothing and are sent as nil elements if unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow Order 0 to 4, all Strings, so the compiler cannot catch v_sParamList
        ''' and v_sParamTag swapped.
        ''' </summary>
        Public Sub New(ByVal v_sRptName As String, ByVal v_sParamList As String, ByVal v_sParamTag As String, ByVal v_sControl As String, ByVal v_sDefVal As String)
            MyBase.New
            Me.v_sRptName = v_sRptName
            Me.v_sParamList = v_sParamList
            Me.v_sParamTag = v_sParamTag
            Me.v_sControl = v_sControl
            Me.v_sDefVal = v_sDefVal
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UserReportParamTagResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UserReportParamTagResponse
        
        ''' <summary>
        ''' Empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UserReportSecurityAssign", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UserReportSecurityAssignRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEditorList As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sViewerList As String
        
        ''' <summary>
        ''' Three Strings start Nothing; the editor and viewer lists are each a single String.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the report name, then editors, then viewers; swapping the two lists compiles and
        ''' would send each under the other's name.
        ''' </summary>
        Public Sub New(ByVal v_sRptName As String, ByVal v_sEditorList As String, ByVal v_sViewerList As String)
            MyBase.New
            Me.v_sRptName = v_sRptName
            Me.v_sEditorList = v_sEditorList
            Me.v_sViewerList = v_sViewerList
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UserReportSecurityAssignResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UserReportSecurityAssignResponse
        
        ''' <summary>
        ''' Empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class GetConnectionInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw results of the asynchronous call; Result reads its first slot.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passes the error, cancelled flag and user state to AsyncCompletedEventArgs and keeps the
        ''' results array by reference.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result gives the string array the operation returned, and can only be read without an
        ''' exception when the call succeeded.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                ' RaiseExceptionIfNecessary throws if the call was cancelled or ended in error,
                ' the error wrapped in a TargetInvocationException, so reading Result after a
                ' failure throws instead of returning missing data.
                Me.RaiseExceptionIfNecessary
                ' Casts the first result; a Nothing slot yields Nothing, an object of another type
                ' throws InvalidCastException, and an empty results array throws
                ' IndexOutOfRangeException at this index.
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class GetRepWizardLookUpCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same results array pattern, here for the lookup call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same hand-off to the base class and the same stored array as the other completed event
        ''' args.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result exposes the lookup table, the type also carried by
        ''' GetRepWizardLookUpResponse.GetRepWizardLookUpResult.
        ''' </summary>
        Public ReadOnly Property Result() As dsCALSAVOGeneral.paaDORDAVIORepWizLookUpDataTable
            Get
                ' Throws on cancel or error before any cast.
                Me.RaiseExceptionIfNecessary
                ' First result cast to paaDORDAVIORepWizLookUpDataTable; a Nothing slot returns
                ' Nothing.
                Return CType(Me.results(0),dsCALSAVOGeneral.paaDORDAVIORepWizLookUpDataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class GetReportWizardRecordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results for the wizard record call.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result exposes the record table also carried by GetReportWizardRecordResponse.
        ''' </summary>
        Public ReadOnly Property Result() As dsCALSAVOGeneral.aaDORDAVIORepWizCalsavoDataTable
            Get
                ' Checks for cancel or error before reading results.
                Me.RaiseExceptionIfNecessary
                ' First result cast to aaDORDAVIORepWizCalsavoDataTable.
                Return CType(Me.results(0),dsCALSAVOGeneral.aaDORDAVIORepWizCalsavoDataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class GetReportWizardTreeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results for the tree call.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result has the same tree table type as the permission-filtered variant below, so one
        ''' handler body can read either.
        ''' </summary>
        Public ReadOnly Property Result() As dsClReportWizard._ReportWizardTreeDataTable
            Get
                ' Checks for cancel or error before reading results.
                Me.RaiseExceptionIfNecessary
                ' First result cast to _ReportWizardTreeDataTable.
                Return CType(Me.results(0),dsClReportWizard._ReportWizardTreeDataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class GetReportWizardTreeWithPermissionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results for the tree call that takes a user ID.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same result type as GetReportWizardTreeCompletedEventArgs.Result.
        ''' </summary>
        Public ReadOnly Property Result() As dsClReportWizard._ReportWizardTreeDataTable
            Get
                ' Checks for cancel or error before reading results.
                Me.RaiseExceptionIfNecessary
                ' First result cast to _ReportWizardTreeDataTable.
                Return CType(Me.results(0),dsClReportWizard._ReportWizardTreeDataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class InsertReportWizardRecordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results for the insert call.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Named sRepPath instead of Result, matching the single member of
        ''' InsertReportWizardRecordResponse.
        ''' </summary>
        Public ReadOnly Property sRepPath() As String
            Get
                ' Checks for cancel or error before reading the path.
                Me.RaiseExceptionIfNecessary
                ' First result cast to String; a Nothing slot returns Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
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
        ''' Backing store for MessageText.
        ''' </summary>
        Private messageTextField As String
        
        ''' <summary>
        ''' Backing store for StackTraceText.
        ''' </summary>
        Private stackTraceTextField As String
        
        ''' <summary>
        ''' Raised through RaisePropertyChanged after each setter stores its value.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' MessageText is serialized first, at Order 0; IsNullable sends Nothing as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property MessageText() As String
            Get
                Return Me.messageTextField
            End Get
            Set
                ' The field is stored before the event fires, so a handler reading MessageText
                ' sees the new value; assigning the same value again still raises the event, since
                ' no comparison is made.
                Me.messageTextField = value
                ' Passes the property name as a literal; renaming the property without changing
                ' this string would notify under the old name.
                Me.RaisePropertyChanged("MessageText")
            End Set
        End Property
        
        ''' <summary>
        ''' StackTraceText follows MessageText at Order 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property StackTraceText() As String
            Get
                Return Me.stackTraceTextField
            End Get
            Set
                ' Stored first, then announced, in the same order as MessageText.
                Me.stackTraceTextField = value
                Me.RaisePropertyChanged("StackTraceText")
            End Set
        End Property
        
        ''' <summary>
        ''' Protected so a derived class can notify for its own properties through the same path.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the handler list into a local before testing it, so a handler removed on
            ' another thread between the check and the call cannot leave a Nothing to invoke.
            Dim propertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the local is Nothing and nothing is raised.
            If (Not (propertyChanged) Is Nothing) Then
                ' Invokes the attached handlers with this fault as sender and a fresh args object
                ' naming the property.
                propertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
