' Gives callers a typed client for a remote compliance service that reads and writes breach, rule,
' attribute, limit, veto, delegation and approval tables. Each operation comes as a pair of
' methods. One implements ISDFComplianceService by passing a request message to the WCF channel
' inherited from ClientBase. The other takes plain arguments, fills a new request object, calls
' the first through the interface, and returns the single result field of the response. The
' instance keeps no fields of its own; all shared state is the channel and factory held by
' ClientBase, so calls need no set order, but a faulted channel affects every later call on the
' same instance.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_CALSAVOCompliance
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CALSAVOComplianceServiceClient
        Inherits System.ServiceModel.ClientBase(Of ISDFComplianceService)
        Implements ISDFComplianceService
        
        ''' <summary>
        ''' With no arguments, ClientBase looks in the application configuration for the one client
        ''' endpoint whose contract is ISDFComplianceService. If there is no such endpoint, or more
        ''' than one, construction throws InvalidOperationException before any operation is
        ''' attempted.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a configured endpoint by its name. A configuration holding several endpoints for
        ''' the same contract must use this overload or one of the later ones, because the
        ''' parameterless form cannot choose between them.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviours of the named endpoint but replaces its address with
        ''' remoteAddress, given as a URI string that ClientBase parses. A malformed string fails
        ''' here at construction, not at the first operation call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the string overload but takes a ready EndpointAddress. That type can also
        ''' carry identity and address headers, which a bare URI string cannot express.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint entirely in code from the binding and address given, reading no
        ''' configuration entry at all. Timeouts, message size quotas and security therefore come
        ''' only from the binding object passed in.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Forwards the serial-code request to MyBase.Channel, which opens the channel on first
        ''' use. Transport problems surface as CommunicationException or TimeoutException and
        ''' service faults as FaultException. None are caught anywhere in this class, so they reach
        ''' the public wrapper's caller directly. Methods declared without an access modifier are
        ''' Public in a VB class; the Advanced attribute only lets editors hide them from completion
        ''' lists.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetAMLBreachActionByBreachSerialCode(ByVal request As GetAMLBreachActionByBreachSerialCodeRequest) As GetAMLBreachActionByBreachSerialCodeResponse Implements ISDFComplianceService.GetAMLBreachActionByBreachSerialCode
            Return MyBase.Channel.GetAMLBreachActionByBreachSerialCode(request)
        End Function
        
        ''' <summary>
        ''' Hides the message contract behind one string argument and one AML_BreachActionDataTable
        ''' result. Every public wrapper below follows this same build, call and unwrap sequence.
        ''' </summary>
        Public Function GetAMLBreachActionByBreachSerialCode(ByVal v_sBreachSerialCode As String) As dsCALSAVOCompliance.AML_BreachActionDataTable
            ' A fresh request per call means no field set by an earlier call can leak into this
            ' one, and concurrent callers never share a message object.
            Dim inValue As GetAMLBreachActionByBreachSerialCodeRequest = New GetAMLBreachActionByBreachSerialCodeRequest()
            inValue.v_sBreachSerialCode = v_sBreachSerialCode
            ' The cast to ISDFComplianceService dispatches through the interface, so the call
            ' lands on whichever method carries the matching Implements clause, regardless of that
            ' method's own name. The prefixed name above is reached this way, and so are
            ' same-named overloads further down.
            Dim retVal As GetAMLBreachActionByBreachSerialCodeResponse = CType(Me,ISDFComplianceService).GetAMLBreachActionByBreachSerialCode(inValue)
            ' The result field is handed back as received. There is no Nothing check and no copy,
            ' so the caller owns the deserialized table outright.
            Return retVal.GetAMLBreachActionByBreachSerialCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the fund-code request for the operation whose contract name ends in
        ''' NMaxResNumber. The message arrives at the channel exactly as the wrapper filled it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetAMLBreachActionByFundCodeNMaxResNumber(ByVal request As GetAMLBreachActionByFundCodeNMaxResNumberRequest) As GetAMLBreachActionByFundCodeNMaxResNumberResponse Implements ISDFComplianceService.GetAMLBreachActionByFundCodeNMaxResNumber
            Return MyBase.Channel.GetAMLBreachActionByFundCodeNMaxResNumber(request)
        End Function
        
        ''' <summary>
        ''' The only value placed in the request is the fund code. Any narrowing beyond the fund
        ''' code is not controlled from this side, since no other argument exists to pass.
        ''' </summary>
        Public Function GetAMLBreachActionByFundCodeNMaxResNumber(ByVal v_sFundCode As String) As dsCALSAVOCompliance.AML_BreachActionDataTable
            Dim inValue As GetAMLBreachActionByFundCodeNMaxResNumberRequest = New GetAMLBreachActionByFundCodeNMaxResNumberRequest()
            inValue.v_sFundCode = v_sFundCode
            ' Same interface dispatch as the other wrappers. Any exception from the channel
            ' propagates unchanged, and no partial table is returned.
            Dim retVal As GetAMLBreachActionByFundCodeNMaxResNumberResponse = CType(Me,ISDFComplianceService).GetAMLBreachActionByFundCodeNMaxResNumber(inValue)
            Return retVal.GetAMLBreachActionByFundCodeNMaxResNumberResult
        End Function
        
        ''' <summary>
        ''' This method shares its name with the public wrapper below, so the two are overloads
        ''' distinguished only by parameter list. A GetAMLBreachActionByArchiveFlagRequest argument
        ''' binds here, while an Integer plus a String bind to the wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAMLBreachActionByArchiveFlag(ByVal request As GetAMLBreachActionByArchiveFlagRequest) As GetAMLBreachActionByArchiveFlagResponse Implements ISDFComplianceService.GetAMLBreachActionByArchiveFlag
            Return MyBase.Channel.GetAMLBreachActionByArchiveFlag(request)
        End Function
        
        ''' <summary>
        ''' The archive flag is an Integer and comes before the fund code. Under Option Strict On, a
        ''' String passed in the first position does not compile, because String does not narrow to
        ''' Integer implicitly.
        ''' </summary>
        Public Function GetAMLBreachActionByArchiveFlag(ByVal v_sArchiveFlag As Integer, ByVal v_sFundCode As String) As dsCALSAVOCompliance.AML_BreachActionDataTable
            Dim inValue As GetAMLBreachActionByArchiveFlagRequest = New GetAMLBreachActionByArchiveFlagRequest()
            inValue.v_sArchiveFlag = v_sArchiveFlag
            inValue.v_sFundCode = v_sFundCode
            ' Both fields are set before the call. Because Integer is a value type, the flag is
            ' always sent, as 0 when the caller passes an unset variable.
            Dim retVal As GetAMLBreachActionByArchiveFlagResponse = CType(Me,ISDFComplianceService).GetAMLBreachActionByArchiveFlag(inValue)
            Return retVal.GetAMLBreachActionByArchiveFlagResult
        End Function
        
        ''' <summary>
        ''' Forwards the plain fund-code request, with no other key, to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetAMLBreachActionByFundCode(ByVal request As GetAMLBreachActionByFundCodeRequest) As GetAMLBreachActionByFundCodeResponse Implements ISDFComplianceService.GetAMLBreachActionByFundCode
            Return MyBase.Channel.GetAMLBreachActionByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Has the same parameter and return types as the NMaxResNumber variant above, so the
        ''' compiler cannot tell the two apart by signature at call sites. Only the service
        ''' operation invoked differs.
        ''' </summary>
        Public Function GetAMLBreachActionByFundCode(ByVal v_sFundCode As String) As dsCALSAVOCompliance.AML_BreachActionDataTable
            Dim inValue As GetAMLBreachActionByFundCodeRequest = New GetAMLBreachActionByFundCodeRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As GetAMLBreachActionByFundCodeResponse = CType(Me,ISDFComplianceService).GetAMLBreachActionByFundCode(inValue)
            Return retVal.GetAMLBreachActionByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair. Passing the request object selects this method; passing two
        ''' strings selects the wrapper below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAMLBreachActionByBreachSerialCodeNResNumber(ByVal request As GetAMLBreachActionByBreachSerialCodeNResNumberRequest) As GetAMLBreachActionByBreachSerialCodeNResNumberResponse Implements ISDFComplianceService.GetAMLBreachActionByBreachSerialCodeNResNumber
            Return MyBase.Channel.GetAMLBreachActionByBreachSerialCodeNResNumber(request)
        End Function
        
        ''' <summary>
        ''' The serial code comes first and the res number second. Both are strings, so Option
        ''' Strict cannot catch them if swapped; check the argument order at every call site.
        ''' </summary>
        Public Function GetAMLBreachActionByBreachSerialCodeNResNumber(ByVal v_sBreachSerialCode As String, ByVal v_sResNumber As String) As dsCALSAVOCompliance.AML_BreachActionDataTable
            Dim inValue As GetAMLBreachActionByBreachSerialCodeNResNumberRequest = New GetAMLBreachActionByBreachSerialCodeNResNumberRequest()
            inValue.v_sBreachSerialCode = v_sBreachSerialCode
            inValue.v_sResNumber = v_sResNumber
            Dim retVal As GetAMLBreachActionByBreachSerialCodeNResNumberResponse = CType(Me,ISDFComplianceService).GetAMLBreachActionByBreachSerialCodeNResNumber(inValue)
            ' The result is the AML_BreachActionDataTable type, which UpdateAMLBreachAction
            ' accepts. Rows fetched here can be edited and sent back.
            Return retVal.GetAMLBreachActionByBreachSerialCodeNResNumberResult
        End Function
        
        ''' <summary>
        ''' Update operations still return a response message through the interface, even though
        ''' their public wrappers discard it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_UpdateAMLBreachAction(ByVal request As UpdateAMLBreachActionRequest) As UpdateAMLBreachActionResponse Implements ISDFComplianceService.UpdateAMLBreachAction
            Return MyBase.Channel.UpdateAMLBreachAction(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole table as one request field. The wrapper neither calls AcceptChanges nor
        ''' merges anything back, so v_DT keeps the same row states after the call that it had
        ''' before.
        ''' </summary>
        Public Sub UpdateAMLBreachAction(ByVal v_DT As dsCALSAVOCompliance.AML_BreachActionDataTable)
            Dim inValue As UpdateAMLBreachActionRequest = New UpdateAMLBreachActionRequest()
            inValue.v_DT = v_DT
            ' The response object is dropped. The only signal of failure is an exception thrown
            ' from the channel; a normal return gives no detail about what the service did.
            CType(Me,ISDFComplianceService).UpdateAMLBreachAction(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the attachment lookup. It is the one request in this breach group whose key is
        ''' numeric.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetAMLBreachAttachmentsByQActionId(ByVal request As GetAMLBreachAttachmentsByQActionIdRequest) As GetAMLBreachAttachmentsByQActionIdResponse Implements ISDFComplianceService.GetAMLBreachAttachmentsByQActionId
            Return MyBase.Channel.GetAMLBreachAttachmentsByQActionId(request)
        End Function
        
        ''' <summary>
        ''' qActionId is an Integer, so a caller holding the identifier as text must convert it
        ''' first. As a value type it can never be Nothing, and an unset variable sends 0.
        ''' </summary>
        Public Function GetAMLBreachAttachmentsByQActionId(ByVal qActionId As Integer) As dsCALSAVOCompliance.AML_BreachAttachmentsDataTable
            Dim inValue As GetAMLBreachAttachmentsByQActionIdRequest = New GetAMLBreachAttachmentsByQActionIdRequest()
            inValue.qActionId = qActionId
            Dim retVal As GetAMLBreachAttachmentsByQActionIdResponse = CType(Me,ISDFComplianceService).GetAMLBreachAttachmentsByQActionId(inValue)
            ' Returns AML_BreachAttachmentsDataTable, the same type UpdateAMLBreachAttachments
            ' takes, so the table can go back unchanged in type.
            Return retVal.GetAMLBreachAttachmentsByQActionIdResult
        End Function
        
        ''' <summary>
        ''' Forwards the attachment update message unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_UpdateAMLBreachAttachments(ByVal request As UpdateAMLBreachAttachmentsRequest) As UpdateAMLBreachAttachmentsResponse Implements ISDFComplianceService.UpdateAMLBreachAttachments
            Return MyBase.Channel.UpdateAMLBreachAttachments(request)
        End Function
        
        ''' <summary>
        ''' A table fetched by GetAMLBreachAttachmentsByQActionId can be edited in place and passed
        ''' straight in. No conversion step exists or is needed on this side.
        ''' </summary>
        Public Sub UpdateAMLBreachAttachments(ByVal v_DT As dsCALSAVOCompliance.AML_BreachAttachmentsDataTable)
            Dim inValue As UpdateAMLBreachAttachmentsRequest = New UpdateAMLBreachAttachmentsRequest()
            inValue.v_DT = v_DT
            ' The response is ignored, as in every Sub wrapper in this class.
            CType(Me,ISDFComplianceService).UpdateAMLBreachAttachments(inValue)
        End Sub
        
        ''' <summary>
        ''' Same-named overload of the parameterless mapping fetch. The two differ only in that this
        ''' one takes the request message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAMLTransactionCodeMapping(ByVal request As GetAMLTransactionCodeMappingRequest) As GetAMLTransactionCodeMappingResponse Implements ISDFComplianceService.GetAMLTransactionCodeMapping
            Return MyBase.Channel.GetAMLTransactionCodeMapping(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments, yet a request object is still created and sent, because the
        ''' operation's message contract expects one on every call.
        ''' </summary>
        Public Function GetAMLTransactionCodeMapping() As dsCALSAVOCompliance.AML_TransactionCodeMappingDataTable
            Dim inValue As GetAMLTransactionCodeMappingRequest = New GetAMLTransactionCodeMappingRequest()
            ' The empty request carries no filter. Whatever the service returns for it comes back
            ' unchanged.
            Dim retVal As GetAMLTransactionCodeMappingResponse = CType(Me,ISDFComplianceService).GetAMLTransactionCodeMapping(inValue)
            Return retVal.GetAMLTransactionCodeMappingResult
        End Function
        
        ''' <summary>
        ''' Forwards the mapping lookup keyed by external code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetAMLTransactionCodeMappingByExtCode(ByVal request As GetAMLTransactionCodeMappingByExtCodeRequest) As GetAMLTransactionCodeMappingByExtCodeResponse Implements ISDFComplianceService.GetAMLTransactionCodeMappingByExtCode
            Return MyBase.Channel.GetAMLTransactionCodeMappingByExtCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the same AML_TransactionCodeMappingDataTable as the unfiltered fetch. Results
        ''' from either method can be passed to UpdateAMLTransactionCodeMapping.
        ''' </summary>
        Public Function GetAMLTransactionCodeMappingByExtCode(ByVal v_sExtCode As String) As dsCALSAVOCompliance.AML_TransactionCodeMappingDataTable
            Dim inValue As GetAMLTransactionCodeMappingByExtCodeRequest = New GetAMLTransactionCodeMappingByExtCodeRequest()
            inValue.v_sExtCode = v_sExtCode
            Dim retVal As GetAMLTransactionCodeMappingByExtCodeResponse = CType(Me,ISDFComplianceService).GetAMLTransactionCodeMappingByExtCode(inValue)
            Return retVal.GetAMLTransactionCodeMappingByExtCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the mapping lookup keyed by source type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetAMLTransactionCodeMappingBySourceType(ByVal request As GetAMLTransactionCodeMappingBySourceTypeRequest) As GetAMLTransactionCodeMappingBySourceTypeResponse Implements ISDFComplianceService.GetAMLTransactionCodeMappingBySourceType
            Return MyBase.Channel.GetAMLTransactionCodeMappingBySourceType(request)
        End Function
        
        ''' <summary>
        ''' v_sSourceType is copied as given, with no trimming, case change or empty-string check on
        ''' this side.
        ''' </summary>
        Public Function GetAMLTransactionCodeMappingBySourceType(ByVal v_sSourceType As String) As dsCALSAVOCompliance.AML_TransactionCodeMappingDataTable
            Dim inValue As GetAMLTransactionCodeMappingBySourceTypeRequest = New GetAMLTransactionCodeMappingBySourceTypeRequest()
            inValue.v_sSourceType = v_sSourceType
            Dim retVal As GetAMLTransactionCodeMappingBySourceTypeResponse = CType(Me,ISDFComplianceService).GetAMLTransactionCodeMappingBySourceType(inValue)
            Return retVal.GetAMLTransactionCodeMappingBySourceTypeResult
        End Function
        
        ''' <summary>
        ''' Forwards the mapping update message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_UpdateAMLTransactionCodeMapping(ByVal request As UpdateAMLTransactionCodeMappingRequest) As UpdateAMLTransactionCodeMappingResponse Implements ISDFComplianceService.UpdateAMLTransactionCodeMapping
            Return MyBase.Channel.UpdateAMLTransactionCodeMapping(request)
        End Function
        
        ''' <summary>
        ''' The table parameter here is named without the v_ prefix most other updates use. This
        ''' matters only to callers passing arguments by name, who must write DT:=.
        ''' </summary>
        Public Sub UpdateAMLTransactionCodeMapping(ByVal DT As dsCALSAVOCompliance.AML_TransactionCodeMappingDataTable)
            Dim inValue As UpdateAMLTransactionCodeMappingRequest = New UpdateAMLTransactionCodeMappingRequest()
            inValue.DT = DT
            CType(Me,ISDFComplianceService).UpdateAMLTransactionCodeMapping(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the delete request. Like the update halves, it returns a response message that
        ''' the wrapper ignores.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_DeleteAMLTransactionCodeMappingByExtCode(ByVal request As DeleteAMLTransactionCodeMappingByExtCodeRequest) As DeleteAMLTransactionCodeMappingByExtCodeResponse Implements ISDFComplianceService.DeleteAMLTransactionCodeMappingByExtCode
            Return MyBase.Channel.DeleteAMLTransactionCodeMappingByExtCode(request)
        End Function
        
        ''' <summary>
        ''' Removal is keyed by external code alone and needs no table. The wrapper does no
        ''' existence check first, so whatever the service does with an unknown code is what the
        ''' caller gets.
        ''' </summary>
        Public Sub DeleteAMLTransactionCodeMappingByExtCode(ByVal v_sExtCode As String)
            Dim inValue As DeleteAMLTransactionCodeMappingByExtCodeRequest = New DeleteAMLTransactionCodeMappingByExtCodeRequest()
            inValue.v_sExtCode = v_sExtCode
            CType(Me,ISDFComplianceService).DeleteAMLTransactionCodeMappingByExtCode(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the attribute-code lookup request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetAMLAttributeCodeByAttributeCode(ByVal request As GetAMLAttributeCodeByAttributeCodeRequest) As GetAMLAttributeCodeByAttributeCodeResponse Implements ISDFComplianceService.GetAMLAttributeCodeByAttributeCode
            Return MyBase.Channel.GetAMLAttributeCodeByAttributeCode(request)
        End Function
        
        ''' <summary>
        ''' The result is an AML_AttributeCodeCalsavoDataTable, a different type from the
        ''' AML_AttributeCalsavoDataTable the attribute lookups below return. It cannot be passed to
        ''' UpdateAMLAttributeCalsavo.
        ''' </summary>
        Public Function GetAMLAttributeCodeByAttributeCode(ByVal v_sAttributeCode As String) As dsCALSAVOCompliance.AML_AttributeCodeCalsavoDataTable
            ' The request field is v_sAttributeCode, the same name used by the two attribute
            ' lookups below, even though the three requests are different types and return
            ' different tables.
            Dim inValue As GetAMLAttributeCodeByAttributeCodeRequest = New GetAMLAttributeCodeByAttributeCodeRequest()
            inValue.v_sAttributeCode = v_sAttributeCode
            Dim retVal As GetAMLAttributeCodeByAttributeCodeResponse = CType(Me,ISDFComplianceService).GetAMLAttributeCodeByAttributeCode(inValue)
            Return retVal.GetAMLAttributeCodeByAttributeCodeResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair. The request-message form binds here and the two-string form
        ''' binds below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAMLAttributeByAttributeCodeNAttribute(ByVal request As GetAMLAttributeByAttributeCodeNAttributeRequest) As GetAMLAttributeByAttributeCodeNAttributeResponse Implements ISDFComplianceService.GetAMLAttributeByAttributeCodeNAttribute
            Return MyBase.Channel.GetAMLAttributeByAttributeCodeNAttribute(request)
        End Function
        
        ''' <summary>
        ''' Attribute code comes first and attribute second. Both are strings, so swapped arguments
        ''' compile and silently send the wrong keys.
        ''' </summary>
        Public Function GetAMLAttributeByAttributeCodeNAttribute(ByVal v_sAttributeCode As String, ByVal v_sAttribute As String) As dsCALSAVOCompliance.AML_AttributeCalsavoDataTable
            Dim inValue As GetAMLAttributeByAttributeCodeNAttributeRequest = New GetAMLAttributeByAttributeCodeNAttributeRequest()
            inValue.v_sAttributeCode = v_sAttributeCode
            inValue.v_sAttribute = v_sAttribute
            Dim retVal As GetAMLAttributeByAttributeCodeNAttributeResponse = CType(Me,ISDFComplianceService).GetAMLAttributeByAttributeCodeNAttribute(inValue)
            ' The result is AML_AttributeCalsavoDataTable, ready to be edited and sent to
            ' UpdateAMLAttributeCalsavo.
            Return retVal.GetAMLAttributeByAttributeCodeNAttributeResult
        End Function
        
        ''' <summary>
        ''' Forwards the attribute lookup keyed by attribute code only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetAMLAttributeByAttributeCode(ByVal request As GetAMLAttributeByAttributeCodeRequest) As GetAMLAttributeByAttributeCodeResponse Implements ISDFComplianceService.GetAMLAttributeByAttributeCode
            Return MyBase.Channel.GetAMLAttributeByAttributeCode(request)
        End Function
        
        ''' <summary>
        ''' A looser filter than the two-argument form, returning the same table type. Rows from
        ''' either call can be combined in one update.
        ''' </summary>
        Public Function GetAMLAttributeByAttributeCode(ByVal v_sAttributeCode As String) As dsCALSAVOCompliance.AML_AttributeCalsavoDataTable
            Dim inValue As GetAMLAttributeByAttributeCodeRequest = New GetAMLAttributeByAttributeCodeRequest()
            inValue.v_sAttributeCode = v_sAttributeCode
            Dim retVal As GetAMLAttributeByAttributeCodeResponse = CType(Me,ISDFComplianceService).GetAMLAttributeByAttributeCode(inValue)
            Return retVal.GetAMLAttributeByAttributeCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the attribute update message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_UpdateAMLAttributeCalsavo(ByVal request As UpdateAMLAttributeCalsavoRequest) As UpdateAMLAttributeCalsavoResponse Implements ISDFComplianceService.UpdateAMLAttributeCalsavo
            Return MyBase.Channel.UpdateAMLAttributeCalsavo(request)
        End Function
        
        ''' <summary>
        ''' The table travels as the single request field v_DT, and the response is discarded once
        ''' the call returns.
        ''' </summary>
        Public Sub UpdateAMLAttributeCalsavo(ByVal v_DT As dsCALSAVOCompliance.AML_AttributeCalsavoDataTable)
            Dim inValue As UpdateAMLAttributeCalsavoRequest = New UpdateAMLAttributeCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me,ISDFComplianceService).UpdateAMLAttributeCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the composite-rule lookup request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetAMLCompositeRuleByCompositeRuleCode(ByVal request As GetAMLCompositeRuleByCompositeRuleCodeRequest) As GetAMLCompositeRuleByCompositeRuleCodeResponse Implements ISDFComplianceService.GetAMLCompositeRuleByCompositeRuleCode
            Return MyBase.Channel.GetAMLCompositeRuleByCompositeRuleCode(request)
        End Function
        
        ''' <summary>
        ''' Returns AML_CompositeRuleDataTable. This type is distinct from the
        ''' AML_CompositeRuleDetailDataTable returned by the three detail lookups below, and each
        ''' type has its own update method.
        ''' </summary>
        Public Function GetAMLCompositeRuleByCompositeRuleCode(ByVal v_sCompositeRuleCode As String) As dsCALSAVOCompliance.AML_CompositeRuleDataTable
            Dim inValue As GetAMLCompositeRuleByCompositeRuleCodeRequest = New GetAMLCompositeRuleByCompositeRuleCodeRequest()
            inValue.v_sCompositeRuleCode = v_sCompositeRuleCode
            Dim retVal As GetAMLCompositeRuleByCompositeRuleCodeResponse = CType(Me,ISDFComplianceService).GetAMLCompositeRuleByCompositeRuleCode(inValue)
            Return retVal.GetAMLCompositeRuleByCompositeRuleCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the composite-rule update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_UpdateAMLCompositeRule(ByVal request As UpdateAMLCompositeRuleRequest) As UpdateAMLCompositeRuleResponse Implements ISDFComplianceService.UpdateAMLCompositeRule
            Return MyBase.Channel.UpdateAMLCompositeRule(request)
        End Function
        
        ''' <summary>
        ''' Saves composite-rule rows only. Detail rows go through UpdateAMLCompositeRuleDetail
        ''' instead. The two calls are separate requests, and nothing on this side ties them into
        ''' one unit of work.
        ''' </summary>
        Public Sub UpdateAMLCompositeRule(ByVal v_DT As dsCALSAVOCompliance.AML_CompositeRuleDataTable)
            Dim inValue As UpdateAMLCompositeRuleRequest = New UpdateAMLCompositeRuleRequest()
            inValue.v_DT = v_DT
            CType(Me,ISDFComplianceService).UpdateAMLCompositeRule(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the detail lookup keyed by rule code only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetAMLCompositeRuleDetailByCompositeRuleCode(ByVal request As GetAMLCompositeRuleDetailByCompositeRuleCodeRequest) As GetAMLCompositeRuleDetailByCompositeRuleCodeResponse Implements ISDFComplianceService.GetAMLCompositeRuleDetailByCompositeRuleCode
            Return MyBase.Channel.GetAMLCompositeRuleDetailByCompositeRuleCode(request)
        End Function
        
        ''' <summary>
        ''' The widest of the three detail filters. The two methods that follow add a product group
        ''' and then a breach code to the same rule-code key.
        ''' </summary>
        Public Function GetAMLCompositeRuleDetailByCompositeRuleCode(ByVal v_sCompositeRuleCode As String) As dsCALSAVOCompliance.AML_CompositeRuleDetailDataTable
            Dim inValue As GetAMLCompositeRuleDetailByCompositeRuleCodeRequest = New GetAMLCompositeRuleDetailByCompositeRuleCodeRequest()
            inValue.v_sCompositeRuleCode = v_sCompositeRuleCode
            Dim retVal As GetAMLCompositeRuleDetailByCompositeRuleCodeResponse = CType(Me,ISDFComplianceService).GetAMLCompositeRuleDetailByCompositeRuleCode(inValue)
            Return retVal.GetAMLCompositeRuleDetailByCompositeRuleCodeResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair. Passing the request message binds to this method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroup(ByVal request As GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupRequest) As GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupResponse Implements ISDFComplianceService.GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroup
            Return MyBase.Channel.GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroup(request)
        End Function
        
        ''' <summary>
        ''' Rule code comes first and product group second. This matches the three-argument form,
        ''' which appends the breach code last.
        ''' </summary>
        Public Function GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroup(ByVal v_sCompositeRuleCode As String, ByVal v_sProductGroup As String) As dsCALSAVOCompliance.AML_CompositeRuleDetailDataTable
            Dim inValue As GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupRequest = New GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupRequest()
            inValue.v_sCompositeRuleCode = v_sCompositeRuleCode
            inValue.v_sProductGroup = v_sProductGroup
            Dim retVal As GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupResponse = CType(Me,ISDFComplianceService).GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroup(inValue)
            Return retVal.GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair for the three-key detail lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupNBreachCode(ByVal request As GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupNBreachCodeRequest) As GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupNBreachCodeResponse Implements ISDFComplianceService.GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupNBreachCode
            Return MyBase.Channel.GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupNBreachCode(request)
        End Function
        
        ''' <summary>
        ''' All three keys are strings, in the order rule code, product group, breach code. Each is
        ''' copied into its own request field.
        ''' </summary>
        Public Function GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupNBreachCode(ByVal v_sCompositeRuleCode As String, ByVal v_sProductGroup As String, ByVal v_sBreachCode As String) As dsCALSAVOCompliance.AML_CompositeRuleDetailDataTable
            Dim inValue As GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupNBreachCodeRequest = New GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupNBreachCodeRequest()
            inValue.v_sCompositeRuleCode = v_sCompositeRuleCode
            inValue.v_sProductGroup = v_sProductGroup
            inValue.v_sBreachCode = v_sBreachCode
            Dim retVal As GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupNBreachCodeResponse = CType(Me,ISDFComplianceService).GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupNBreachCode(inValue)
            ' Returns the same detail table type as the one- and two-key forms. Results from any
            ' of the three can be merged before a single UpdateAMLCompositeRuleDetail call.
            Return retVal.GetAMLCompositeRuleDetailByCompositeRuleCodeNProductGroupNBreachCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the detail update message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_UpdateAMLCompositeRuleDetail(ByVal request As UpdateAMLCompositeRuleDetailRequest) As UpdateAMLCompositeRuleDetailResponse Implements ISDFComplianceService.UpdateAMLCompositeRuleDetail
            Return MyBase.Channel.UpdateAMLCompositeRuleDetail(request)
        End Function
        
        ''' <summary>
        ''' Accepts AML_CompositeRuleDetailDataTable, the type all three detail lookups return.
        ''' </summary>
        Public Sub UpdateAMLCompositeRuleDetail(ByVal v_DT As dsCALSAVOCompliance.AML_CompositeRuleDetailDataTable)
            Dim inValue As UpdateAMLCompositeRuleDetailRequest = New UpdateAMLCompositeRuleDetailRequest()
            inValue.v_DT = v_DT
            CType(Me,ISDFComplianceService).UpdateAMLCompositeRuleDetail(inValue)
        End Sub
        
        ''' <summary>
        ''' Same-named overload of the parameterless fund-group fetch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_FundGrpCalsavo(ByVal request As Get_Limit_FundGrpCalsavoRequest) As Get_Limit_FundGrpCalsavoResponse Implements ISDFComplianceService.Get_Limit_FundGrpCalsavo
            Return MyBase.Channel.Get_Limit_FundGrpCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request. Whatever rows the service returns come back with no filter
        ''' applied from this side.
        ''' </summary>
        Public Function Get_Limit_FundGrpCalsavo() As dsCALSAVOCompliance._Limit_FundGrpCalsavoDataTable
            Dim inValue As Get_Limit_FundGrpCalsavoRequest = New Get_Limit_FundGrpCalsavoRequest()
            Dim retVal As Get_Limit_FundGrpCalsavoResponse = CType(Me,ISDFComplianceService).Get_Limit_FundGrpCalsavo(inValue)
            Return retVal.Get_Limit_FundGrpCalsavoResult
        End Function
        
        ''' <summary>
        ''' Forwards the fund-group lookup keyed by group code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_Get_Limit_FundGrpCalsavoByFundGrpCode(ByVal request As Get_Limit_FundGrpCalsavoByFundGrpCodeRequest) As Get_Limit_FundGrpCalsavoByFundGrpCodeResponse Implements ISDFComplianceService.Get_Limit_FundGrpCalsavoByFundGrpCode
            Return MyBase.Channel.Get_Limit_FundGrpCalsavoByFundGrpCode(request)
        End Function
        
        ''' <summary>
        ''' Returns _Limit_FundGrpCalsavoDataTable, the same type used by the unfiltered fetch and
        ''' by Update_Limit_FundGrpCalsavo.
        ''' </summary>
        Public Function Get_Limit_FundGrpCalsavoByFundGrpCode(ByVal v_sFundGrpCode As String) As dsCALSAVOCompliance._Limit_FundGrpCalsavoDataTable
            Dim inValue As Get_Limit_FundGrpCalsavoByFundGrpCodeRequest = New Get_Limit_FundGrpCalsavoByFundGrpCodeRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            Dim retVal As Get_Limit_FundGrpCalsavoByFundGrpCodeResponse = CType(Me,ISDFComplianceService).Get_Limit_FundGrpCalsavoByFundGrpCode(inValue)
            Return retVal.Get_Limit_FundGrpCalsavoByFundGrpCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the fund-group update message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_Update_Limit_FundGrpCalsavo(ByVal request As Update_Limit_FundGrpCalsavoRequest) As Update_Limit_FundGrpCalsavoResponse Implements ISDFComplianceService.Update_Limit_FundGrpCalsavo
            Return MyBase.Channel.Update_Limit_FundGrpCalsavo(request)
        End Function
        
        ''' <summary>
        ''' The table parameter is named DT, without the v_ prefix. Callers using named arguments
        ''' must spell it that way.
        ''' </summary>
        Public Sub Update_Limit_FundGrpCalsavo(ByVal DT As dsCALSAVOCompliance._Limit_FundGrpCalsavoDataTable)
            Dim inValue As Update_Limit_FundGrpCalsavoRequest = New Update_Limit_FundGrpCalsavoRequest()
            inValue.DT = DT
            CType(Me,ISDFComplianceService).Update_Limit_FundGrpCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Same-named overload for the fund-group assignment fetch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_FundGrpAssignCalsavo(ByVal request As Get_Limit_FundGrpAssignCalsavoRequest) As Get_Limit_FundGrpAssignCalsavoResponse Implements ISDFComplianceService.Get_Limit_FundGrpAssignCalsavo
            Return MyBase.Channel.Get_Limit_FundGrpAssignCalsavo(request)
        End Function
        
        ''' <summary>
        ''' No argument is sent. The group-code and fund-code lookups that follow narrow this query
        ''' by sending one key each.
        ''' </summary>
        Public Function Get_Limit_FundGrpAssignCalsavo() As dsCALSAVOCompliance._Limit_FundGrpAssignCalsavoDataTable
            Dim inValue As Get_Limit_FundGrpAssignCalsavoRequest = New Get_Limit_FundGrpAssignCalsavoRequest()
            Dim retVal As Get_Limit_FundGrpAssignCalsavoResponse = CType(Me,ISDFComplianceService).Get_Limit_FundGrpAssignCalsavo(inValue)
            Return retVal.Get_Limit_FundGrpAssignCalsavoResult
        End Function
        
        ''' <summary>
        ''' Forwards the assignment lookup keyed by group code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_Get_Limit_FundGrpAssignCalsavoByFundGrpCode(ByVal request As Get_Limit_FundGrpAssignCalsavoByFundGrpCodeRequest) As Get_Limit_FundGrpAssignCalsavoByFundGrpCodeResponse Implements ISDFComplianceService.Get_Limit_FundGrpAssignCalsavoByFundGrpCode
            Return MyBase.Channel.Get_Limit_FundGrpAssignCalsavoByFundGrpCode(request)
        End Function
        
        ''' <summary>
        ''' The argument is named v_sFundGrpCode, like in the fund-group lookup above. The request
        ''' types still differ, though, so one request object cannot be reused for the other
        ''' operation.
        ''' </summary>
        Public Function Get_Limit_FundGrpAssignCalsavoByFundGrpCode(ByVal v_sFundGrpCode As String) As dsCALSAVOCompliance._Limit_FundGrpAssignCalsavoDataTable
            Dim inValue As Get_Limit_FundGrpAssignCalsavoByFundGrpCodeRequest = New Get_Limit_FundGrpAssignCalsavoByFundGrpCodeRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            Dim retVal As Get_Limit_FundGrpAssignCalsavoByFundGrpCodeResponse = CType(Me,ISDFComplianceService).Get_Limit_FundGrpAssignCalsavoByFundGrpCode(inValue)
            Return retVal.Get_Limit_FundGrpAssignCalsavoByFundGrpCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the assignment lookup keyed by fund code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_Get_Limit_FundGrpAssignCalsavoByFundCode(ByVal request As Get_Limit_FundGrpAssignCalsavoByFundCodeRequest) As Get_Limit_FundGrpAssignCalsavoByFundCodeResponse Implements ISDFComplianceService.Get_Limit_FundGrpAssignCalsavoByFundCode
            Return MyBase.Channel.Get_Limit_FundGrpAssignCalsavoByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Looks the assignment table up by fund code instead of group code. It returns the same
        ''' table type as the group-code lookup, so rows from either call can be sent back through
        ''' Update_Limit_FundGrpAssignCalsavo.
        ''' </summary>
        Public Function Get_Limit_FundGrpAssignCalsavoByFundCode(ByVal v_sFundCode As String) As dsCALSAVOCompliance._Limit_FundGrpAssignCalsavoDataTable
            ' Only the fund code goes into the request. Any further narrowing, such as to a single
            ' group, has to be done on the returned rows.
            Dim inValue As Get_Limit_FundGrpAssignCalsavoByFundCodeRequest = New Get_Limit_FundGrpAssignCalsavoByFundCodeRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As Get_Limit_FundGrpAssignCalsavoByFundCodeResponse = CType(Me,ISDFComplianceService).Get_Limit_FundGrpAssignCalsavoByFundCode(inValue)
            Return retVal.Get_Limit_FundGrpAssignCalsavoByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the assignment update message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_Update_Limit_FundGrpAssignCalsavo(ByVal request As Update_Limit_FundGrpAssignCalsavoRequest) As Update_Limit_FundGrpAssignCalsavoResponse Implements ISDFComplianceService.Update_Limit_FundGrpAssignCalsavo
            Return MyBase.Channel.Update_Limit_FundGrpAssignCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Accepts the assignment table from any of the three assignment lookups. The table is not
        ''' checked for emptiness, so an empty table is still sent as a request.
        ''' </summary>
        Public Sub Update_Limit_FundGrpAssignCalsavo(ByVal DT As dsCALSAVOCompliance._Limit_FundGrpAssignCalsavoDataTable)
            Dim inValue As Update_Limit_FundGrpAssignCalsavoRequest = New Update_Limit_FundGrpAssignCalsavoRequest()
            inValue.DT = DT
            CType(Me,ISDFComplianceService).Update_Limit_FundGrpAssignCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the fund-group limit-type lookup keyed by limit type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetFundGrpLimitTypeByLimitType(ByVal request As GetFundGrpLimitTypeByLimitTypeRequest) As GetFundGrpLimitTypeByLimitTypeResponse Implements ISDFComplianceService.GetFundGrpLimitTypeByLimitType
            Return MyBase.Channel.GetFundGrpLimitTypeByLimitType(request)
        End Function
        
        ''' <summary>
        ''' Parameters in this group use a v_str prefix instead of v_s. They are still plain string
        ''' keys, copied unchanged into the request.
        ''' </summary>
        Public Function GetFundGrpLimitTypeByLimitType(ByVal v_strLimitType As String) As dsCALSAVOCompliance._Limit_FundGrpLimitTypeDataTable
            Dim inValue As GetFundGrpLimitTypeByLimitTypeRequest = New GetFundGrpLimitTypeByLimitTypeRequest()
            inValue.v_strLimitType = v_strLimitType
            Dim retVal As GetFundGrpLimitTypeByLimitTypeResponse = CType(Me,ISDFComplianceService).GetFundGrpLimitTypeByLimitType(inValue)
            Return retVal.GetFundGrpLimitTypeByLimitTypeResult
        End Function
        
        ''' <summary>
        ''' Forwards the fund-group limit-type update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_Update_Limit_FundGrpLimitType(ByVal request As Update_Limit_FundGrpLimitTypeRequest) As Update_Limit_FundGrpLimitTypeResponse Implements ISDFComplianceService.Update_Limit_FundGrpLimitType
            Return MyBase.Channel.Update_Limit_FundGrpLimitType(request)
        End Function
        
        ''' <summary>
        ''' Takes _Limit_FundGrpLimitTypeDataTable, the type returned by all three fund-group
        ''' limit-type lookups around it.
        ''' </summary>
        Public Sub Update_Limit_FundGrpLimitType(ByVal DT As dsCALSAVOCompliance._Limit_FundGrpLimitTypeDataTable)
            Dim inValue As Update_Limit_FundGrpLimitTypeRequest = New Update_Limit_FundGrpLimitTypeRequest()
            inValue.DT = DT
            CType(Me,ISDFComplianceService).Update_Limit_FundGrpLimitType(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the fund-group limit-type lookup keyed by group code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetFundGrpLimitTypeByFundGrpCode(ByVal request As GetFundGrpLimitTypeByFundGrpCodeRequest) As GetFundGrpLimitTypeByFundGrpCodeResponse Implements ISDFComplianceService.GetFundGrpLimitTypeByFundGrpCode
            Return MyBase.Channel.GetFundGrpLimitTypeByFundGrpCode(request)
        End Function
        
        ''' <summary>
        ''' Keys on the group code alone. GetFundGrpLimitTypeByLimitType keys on the limit type
        ''' instead, yet both return the same table type.
        ''' </summary>
        Public Function GetFundGrpLimitTypeByFundGrpCode(ByVal v_strFundGrpCode As String) As dsCALSAVOCompliance._Limit_FundGrpLimitTypeDataTable
            Dim inValue As GetFundGrpLimitTypeByFundGrpCodeRequest = New GetFundGrpLimitTypeByFundGrpCodeRequest()
            inValue.v_strFundGrpCode = v_strFundGrpCode
            Dim retVal As GetFundGrpLimitTypeByFundGrpCodeResponse = CType(Me,ISDFComplianceService).GetFundGrpLimitTypeByFundGrpCode(inValue)
            Return retVal.GetFundGrpLimitTypeByFundGrpCodeResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair for the two-key fund-group limit-type lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFundGrpLimitTypeByFundGrpCode_LimitType(ByVal request As GetFundGrpLimitTypeByFundGrpCode_LimitTypeRequest) As GetFundGrpLimitTypeByFundGrpCode_LimitTypeResponse Implements ISDFComplianceService.GetFundGrpLimitTypeByFundGrpCode_LimitType
            Return MyBase.Channel.GetFundGrpLimitTypeByFundGrpCode_LimitType(request)
        End Function
        
        ''' <summary>
        ''' Group code comes first and limit type second. Both are strings, so the compiler does not
        ''' catch a swap.
        ''' </summary>
        Public Function GetFundGrpLimitTypeByFundGrpCode_LimitType(ByVal v_strFundGrpCode As String, ByVal v_strLimitType As String) As dsCALSAVOCompliance._Limit_FundGrpLimitTypeDataTable
            Dim inValue As GetFundGrpLimitTypeByFundGrpCode_LimitTypeRequest = New GetFundGrpLimitTypeByFundGrpCode_LimitTypeRequest()
            inValue.v_strFundGrpCode = v_strFundGrpCode
            inValue.v_strLimitType = v_strLimitType
            Dim retVal As GetFundGrpLimitTypeByFundGrpCode_LimitTypeResponse = CType(Me,ISDFComplianceService).GetFundGrpLimitTypeByFundGrpCode_LimitType(inValue)
            Return retVal.GetFundGrpLimitTypeByFundGrpCode_LimitTypeResult
        End Function
        
        ''' <summary>
        ''' Forwards the fund limit-type lookup, which is separate from the fund-group one above.
        ''' _Limit_FundLimitTypeDataTable is a different type, so rows cannot cross between the two
        ''' update methods.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetFundLimitTypeByLimitType(ByVal request As GetFundLimitTypeByLimitTypeRequest) As GetFundLimitTypeByLimitTypeResponse Implements ISDFComplianceService.GetFundLimitTypeByLimitType
            Return MyBase.Channel.GetFundLimitTypeByLimitType(request)
        End Function
        
        ''' <summary>
        ''' Keyed by limit type only. Every row matching that limit type, whatever its fund, is
        ''' whatever the service returns.
        ''' </summary>
        Public Function GetFundLimitTypeByLimitType(ByVal v_strLimitType As String) As dsCALSAVOCompliance._Limit_FundLimitTypeDataTable
            Dim inValue As GetFundLimitTypeByLimitTypeRequest = New GetFundLimitTypeByLimitTypeRequest()
            inValue.v_strLimitType = v_strLimitType
            Dim retVal As GetFundLimitTypeByLimitTypeResponse = CType(Me,ISDFComplianceService).GetFundLimitTypeByLimitType(inValue)
            Return retVal.GetFundLimitTypeByLimitTypeResult
        End Function
        
        ''' <summary>
        ''' Forwards the fund limit-type update message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_Update_Limit_FundLimitType(ByVal request As Update_Limit_FundLimitTypeRequest) As Update_Limit_FundLimitTypeResponse Implements ISDFComplianceService.Update_Limit_FundLimitType
            Return MyBase.Channel.Update_Limit_FundLimitType(request)
        End Function
        
        ''' <summary>
        ''' The table parameter is again named DT, without the v_ prefix.
        ''' </summary>
        Public Sub Update_Limit_FundLimitType(ByVal DT As dsCALSAVOCompliance._Limit_FundLimitTypeDataTable)
            Dim inValue As Update_Limit_FundLimitTypeRequest = New Update_Limit_FundLimitTypeRequest()
            inValue.DT = DT
            CType(Me,ISDFComplianceService).Update_Limit_FundLimitType(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the fund limit-type lookup keyed by fund code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetFundLimitTypeByFundCode(ByVal request As GetFundLimitTypeByFundCodeRequest) As GetFundLimitTypeByFundCodeResponse Implements ISDFComplianceService.GetFundLimitTypeByFundCode
            Return MyBase.Channel.GetFundLimitTypeByFundCode(request)
        End Function
        
        ''' <summary>
        ''' v_strFundCode is copied into the request unchanged, with no validation.
        ''' </summary>
        Public Function GetFundLimitTypeByFundCode(ByVal v_strFundCode As String) As dsCALSAVOCompliance._Limit_FundLimitTypeDataTable
            Dim inValue As GetFundLimitTypeByFundCodeRequest = New GetFundLimitTypeByFundCodeRequest()
            inValue.v_strFundCode = v_strFundCode
            Dim retVal As GetFundLimitTypeByFundCodeResponse = CType(Me,ISDFComplianceService).GetFundLimitTypeByFundCode(inValue)
            Return retVal.GetFundLimitTypeByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair for the two-key fund limit-type lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFundLimitTypeByFundCode_LimitType(ByVal request As GetFundLimitTypeByFundCode_LimitTypeRequest) As GetFundLimitTypeByFundCode_LimitTypeResponse Implements ISDFComplianceService.GetFundLimitTypeByFundCode_LimitType
            Return MyBase.Channel.GetFundLimitTypeByFundCode_LimitType(request)
        End Function
        
        ''' <summary>
        ''' Fund code comes first and limit type second, mirroring the argument order of the
        ''' fund-group variant.
        ''' </summary>
        Public Function GetFundLimitTypeByFundCode_LimitType(ByVal v_strFundCode As String, ByVal v_strLimitType As String) As dsCALSAVOCompliance._Limit_FundLimitTypeDataTable
            Dim inValue As GetFundLimitTypeByFundCode_LimitTypeRequest = New GetFundLimitTypeByFundCode_LimitTypeRequest()
            inValue.v_strFundCode = v_strFundCode
            inValue.v_strLimitType = v_strLimitType
            Dim retVal As GetFundLimitTypeByFundCode_LimitTypeResponse = CType(Me,ISDFComplianceService).GetFundLimitTypeByFundCode_LimitType(inValue)
            Return retVal.GetFundLimitTypeByFundCode_LimitTypeResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair for stock attributes by limit type and attribute.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetStockAttributeByLTAttribute(ByVal request As GetStockAttributeByLTAttributeRequest) As GetStockAttributeByLTAttributeResponse Implements ISDFComplianceService.GetStockAttributeByLTAttribute
            Return MyBase.Channel.GetStockAttributeByLTAttribute(request)
        End Function
        
        ''' <summary>
        ''' Limit type comes first and attribute second. The result is
        ''' _Limit_StockAttributeDataTable, the type Update_Limit_StockAttribute accepts.
        ''' </summary>
        Public Function GetStockAttributeByLTAttribute(ByVal v_strLimitType As String, ByVal v_strAttribute As String) As dsCALSAVOCompliance._Limit_StockAttributeDataTable
            Dim inValue As GetStockAttributeByLTAttributeRequest = New GetStockAttributeByLTAttributeRequest()
            inValue.v_strLimitType = v_strLimitType
            inValue.v_strAttribute = v_strAttribute
            Dim retVal As GetStockAttributeByLTAttributeResponse = CType(Me,ISDFComplianceService).GetStockAttributeByLTAttribute(inValue)
            Return retVal.GetStockAttributeByLTAttributeResult
        End Function
        
        ''' <summary>
        ''' Forwards the stock-attribute lookup keyed by stock code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetStockAttributeByStockCode(ByVal request As GetStockAttributeByStockCodeRequest) As GetStockAttributeByStockCodeResponse Implements ISDFComplianceService.GetStockAttributeByStockCode
            Return MyBase.Channel.GetStockAttributeByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the same stock-attribute table type as the limit-type lookup, so rows from
        ''' either can be merged before saving.
        ''' </summary>
        Public Function GetStockAttributeByStockCode(ByVal v_strStockCode As String) As dsCALSAVOCompliance._Limit_StockAttributeDataTable
            Dim inValue As GetStockAttributeByStockCodeRequest = New GetStockAttributeByStockCodeRequest()
            inValue.v_strStockCode = v_strStockCode
            Dim retVal As GetStockAttributeByStockCodeResponse = CType(Me,ISDFComplianceService).GetStockAttributeByStockCode(inValue)
            Return retVal.GetStockAttributeByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the stock-attribute update message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_Update_Limit_StockAttribute(ByVal request As Update_Limit_StockAttributeRequest) As Update_Limit_StockAttributeResponse Implements ISDFComplianceService.Update_Limit_StockAttribute
            Return MyBase.Channel.Update_Limit_StockAttribute(request)
        End Function
        
        ''' <summary>
        ''' Only _Limit_StockAttributeDataTable is accepted. The
        ''' _Limit_StockAttribute_StockNameDataTable returned by
        ''' GetStockAttributeByLTAttributeStockName is a different type and will not compile here.
        ''' </summary>
        Public Sub Update_Limit_StockAttribute(ByVal DT As dsCALSAVOCompliance._Limit_StockAttributeDataTable)
            Dim inValue As Update_Limit_StockAttributeRequest = New Update_Limit_StockAttributeRequest()
            inValue.DT = DT
            CType(Me,ISDFComplianceService).Update_Limit_StockAttribute(inValue)
        End Sub
        
        ''' <summary>
        ''' Same-named overload pair for the three-key stock-attribute lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetStockAttributeByStockCode_LimitType_Attribute(ByVal request As GetStockAttributeByStockCode_LimitType_AttributeRequest) As GetStockAttributeByStockCode_LimitType_AttributeResponse Implements ISDFComplianceService.GetStockAttributeByStockCode_LimitType_Attribute
            Return MyBase.Channel.GetStockAttributeByStockCode_LimitType_Attribute(request)
        End Function
        
        ''' <summary>
        ''' The parameter prefix switches to v_s here, while the nearby stock lookups use v_str. The
        ''' order is stock code, limit type, attribute.
        ''' </summary>
        Public Function GetStockAttributeByStockCode_LimitType_Attribute(ByVal v_sStockCode As String, ByVal v_sLimitType As String, ByVal v_sAttribute As String) As dsCALSAVOCompliance._Limit_StockAttributeDataTable
            Dim inValue As GetStockAttributeByStockCode_LimitType_AttributeRequest = New GetStockAttributeByStockCode_LimitType_AttributeRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sLimitType = v_sLimitType
            inValue.v_sAttribute = v_sAttribute
            Dim retVal As GetStockAttributeByStockCode_LimitType_AttributeResponse = CType(Me,ISDFComplianceService).GetStockAttributeByStockCode_LimitType_Attribute(inValue)
            Return retVal.GetStockAttributeByStockCode_LimitType_AttributeResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair for the stock-name variant.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetStockAttributeByLTAttributeStockName(ByVal request As GetStockAttributeByLTAttributeStockNameRequest) As GetStockAttributeByLTAttributeStockNameResponse Implements ISDFComplianceService.GetStockAttributeByLTAttributeStockName
            Return MyBase.Channel.GetStockAttributeByLTAttributeStockName(request)
        End Function
        
        ''' <summary>
        ''' Takes the same two arguments as GetStockAttributeByLTAttribute but calls a different
        ''' operation and returns _Limit_StockAttribute_StockNameDataTable. No update method in this
        ''' class accepts that type.
        ''' </summary>
        Public Function GetStockAttributeByLTAttributeStockName(ByVal v_strLimitType As String, ByVal v_strAttribute As String) As dsCALSAVOCompliance._Limit_StockAttribute_StockNameDataTable
            Dim inValue As GetStockAttributeByLTAttributeStockNameRequest = New GetStockAttributeByLTAttributeStockNameRequest()
            inValue.v_strLimitType = v_strLimitType
            inValue.v_strAttribute = v_strAttribute
            Dim retVal As GetStockAttributeByLTAttributeStockNameResponse = CType(Me,ISDFComplianceService).GetStockAttributeByLTAttributeStockName(inValue)
            Return retVal.GetStockAttributeByLTAttributeStockNameResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair for fund vetoes by criteria.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetVetoFundbyCriteria(ByVal request As GetVetoFundbyCriteriaRequest) As GetVetoFundbyCriteriaResponse Implements ISDFComplianceService.GetVetoFundbyCriteria
            Return MyBase.Channel.GetVetoFundbyCriteria(request)
        End Function
        
        ''' <summary>
        ''' Key and value are passed as two opaque strings, with no validation or escaping on this
        ''' side. Which keys are accepted is up to the service.
        ''' </summary>
        Public Function GetVetoFundbyCriteria(ByVal v_sKey As String, ByVal v_sValue As String) As dsCALSAVOCompliance._VetoFundDataTable
            Dim inValue As GetVetoFundbyCriteriaRequest = New GetVetoFundbyCriteriaRequest()
            inValue.v_sKey = v_sKey
            inValue.v_sValue = v_sValue
            Dim retVal As GetVetoFundbyCriteriaResponse = CType(Me,ISDFComplianceService).GetVetoFundbyCriteria(inValue)
            Return retVal.GetVetoFundbyCriteriaResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair for stock vetoes by criteria.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetVetoStockbyCriteria(ByVal request As GetVetoStockbyCriteriaRequest) As GetVetoStockbyCriteriaResponse Implements ISDFComplianceService.GetVetoStockbyCriteria
            Return MyBase.Channel.GetVetoStockbyCriteria(request)
        End Function
        
        ''' <summary>
        ''' Has the same key-value shape as the fund-veto query but returns _VetoStockDataTable.
        ''' </summary>
        Public Function GetVetoStockbyCriteria(ByVal v_sKey As String, ByVal v_sValue As String) As dsCALSAVOCompliance._VetoStockDataTable
            Dim inValue As GetVetoStockbyCriteriaRequest = New GetVetoStockbyCriteriaRequest()
            inValue.v_sKey = v_sKey
            inValue.v_sValue = v_sValue
            Dim retVal As GetVetoStockbyCriteriaResponse = CType(Me,ISDFComplianceService).GetVetoStockbyCriteria(inValue)
            Return retVal.GetVetoStockbyCriteriaResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair for the general veto query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetVetoByCriteria(ByVal request As GetVetoByCriteriaRequest) As GetVetoByCriteriaResponse Implements ISDFComplianceService.GetVetoByCriteria
            Return MyBase.Channel.GetVetoByCriteria(request)
        End Function
        
        ''' <summary>
        ''' Adds v_sSign between key and value, giving three strings in that order. All are copied
        ''' unchanged, and nothing here checks that the sign is one the service understands.
        ''' </summary>
        Public Function GetVetoByCriteria(ByVal v_sKey As String, ByVal v_sSign As String, ByVal v_sValue As String) As dsCALSAVOCompliance._VetoDataTable
            Dim inValue As GetVetoByCriteriaRequest = New GetVetoByCriteriaRequest()
            inValue.v_sKey = v_sKey
            inValue.v_sSign = v_sSign
            inValue.v_sValue = v_sValue
            Dim retVal As GetVetoByCriteriaResponse = CType(Me,ISDFComplianceService).GetVetoByCriteria(inValue)
            ' Returns _VetoDataTable, a type that no update method in this class accepts.
            Return retVal.GetVetoByCriteriaResult
        End Function
        
        ''' <summary>
        ''' Forwards the fund-veto update message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_UpdateFundVeto(ByVal request As UpdateFundVetoRequest) As UpdateFundVetoResponse Implements ISDFComplianceService.UpdateFundVeto
            Return MyBase.Channel.UpdateFundVeto(request)
        End Function
        
        ''' <summary>
        ''' Takes _VetoFundDataTable, the type GetVetoFundbyCriteria returns. The parameter name
        ''' v_DTFundVeto differs from the v_DT used by most updates.
        ''' </summary>
        Public Sub UpdateFundVeto(ByVal v_DTFundVeto As dsCALSAVOCompliance._VetoFundDataTable)
            Dim inValue As UpdateFundVetoRequest = New UpdateFundVetoRequest()
            inValue.v_DTFundVeto = v_DTFundVeto
            CType(Me,ISDFComplianceService).UpdateFundVeto(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the stock-veto update message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_UpdateStockVeto(ByVal request As UpdateStockVetoRequest) As UpdateStockVetoResponse Implements ISDFComplianceService.UpdateStockVeto
            Return MyBase.Channel.UpdateStockVeto(request)
        End Function
        
        ''' <summary>
        ''' Takes _VetoStockDataTable, the type returned by both GetVetoStockbyCriteria and
        ''' GetVetoStockByStockCode.
        ''' </summary>
        Public Sub UpdateStockVeto(ByVal v_DTStockVeto As dsCALSAVOCompliance._VetoStockDataTable)
            Dim inValue As UpdateStockVetoRequest = New UpdateStockVetoRequest()
            inValue.v_DTStockVeto = v_DTStockVeto
            CType(Me,ISDFComplianceService).UpdateStockVeto(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the stock-veto lookup keyed by stock code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetVetoStockByStockCode(ByVal request As GetVetoStockByStockCodeRequest) As GetVetoStockByStockCodeResponse Implements ISDFComplianceService.GetVetoStockByStockCode
            Return MyBase.Channel.GetVetoStockByStockCode(request)
        End Function
        
        ''' <summary>
        ''' A single-key alternative to GetVetoStockbyCriteria that returns the same table type.
        ''' </summary>
        Public Function GetVetoStockByStockCode(ByVal v_strStockCode As String) As dsCALSAVOCompliance._VetoStockDataTable
            Dim inValue As GetVetoStockByStockCodeRequest = New GetVetoStockByStockCodeRequest()
            inValue.v_strStockCode = v_strStockCode
            Dim retVal As GetVetoStockByStockCodeResponse = CType(Me,ISDFComplianceService).GetVetoStockByStockCode(inValue)
            Return retVal.GetVetoStockByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Same-named overload of the unfiltered transaction-limit fetch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_TransactionLimit(ByVal request As Get_Limit_TransactionLimitRequest) As Get_Limit_TransactionLimitResponse Implements ISDFComplianceService.Get_Limit_TransactionLimit
            Return MyBase.Channel.Get_Limit_TransactionLimit(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request and returns the table as received.
        ''' </summary>
        Public Function Get_Limit_TransactionLimit() As dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable
            Dim inValue As Get_Limit_TransactionLimitRequest = New Get_Limit_TransactionLimitRequest()
            Dim retVal As Get_Limit_TransactionLimitResponse = CType(Me,ISDFComplianceService).Get_Limit_TransactionLimit(inValue)
            Return retVal.Get_Limit_TransactionLimitResult
        End Function
        
        ''' <summary>
        ''' Forwards the transaction-limit lookup keyed by user.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_Get_Limit_TransactionLimit_User(ByVal request As Get_Limit_TransactionLimit_UserRequest) As Get_Limit_TransactionLimit_UserResponse Implements ISDFComplianceService.Get_Limit_TransactionLimit_User
            Return MyBase.Channel.Get_Limit_TransactionLimit_User(request)
        End Function
        
        ''' <summary>
        ''' v_sUserID is copied unchanged. An empty string is sent as it is, not turned into
        ''' Nothing.
        ''' </summary>
        Public Function Get_Limit_TransactionLimit_User(ByVal v_sUserID As String) As dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable
            Dim inValue As Get_Limit_TransactionLimit_UserRequest = New Get_Limit_TransactionLimit_UserRequest()
            inValue.v_sUserID = v_sUserID
            Dim retVal As Get_Limit_TransactionLimit_UserResponse = CType(Me,ISDFComplianceService).Get_Limit_TransactionLimit_User(inValue)
            Return retVal.Get_Limit_TransactionLimit_UserResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair for the user and asset-class lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_TransactionLimit_UserComplianceAssetClass(ByVal request As Get_Limit_TransactionLimit_UserComplianceAssetClassRequest) As Get_Limit_TransactionLimit_UserComplianceAssetClassResponse Implements ISDFComplianceService.Get_Limit_TransactionLimit_UserComplianceAssetClass
            Return MyBase.Channel.Get_Limit_TransactionLimit_UserComplianceAssetClass(request)
        End Function
        
        ''' <summary>
        ''' User comes first and compliance asset class second; both are strings.
        ''' </summary>
        Public Function Get_Limit_TransactionLimit_UserComplianceAssetClass(ByVal v_sUserID As String, ByVal v_sComplianceAssetClass As String) As dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable
            Dim inValue As Get_Limit_TransactionLimit_UserComplianceAssetClassRequest = New Get_Limit_TransactionLimit_UserComplianceAssetClassRequest()
            inValue.v_sUserID = v_sUserID
            inValue.v_sComplianceAssetClass = v_sComplianceAssetClass
            Dim retVal As Get_Limit_TransactionLimit_UserComplianceAssetClassResponse = CType(Me,ISDFComplianceService).Get_Limit_TransactionLimit_UserComplianceAssetClass(inValue)
            Return retVal.Get_Limit_TransactionLimit_UserComplianceAssetClassResult
        End Function
        
        ''' <summary>
        ''' Forwards the transaction-limit update message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_Update_Limit_TransactionLimit(ByVal request As Update_Limit_TransactionLimitRequest) As Update_Limit_TransactionLimitResponse Implements ISDFComplianceService.Update_Limit_TransactionLimit
            Return MyBase.Channel.Update_Limit_TransactionLimit(request)
        End Function
        
        ''' <summary>
        ''' Accepts _Limit_TransactionLimitCalsavoDataTable, the type all five transaction-limit
        ''' lookups return.
        ''' </summary>
        Public Sub Update_Limit_TransactionLimit(ByVal v_DT As dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable)
            Dim inValue As Update_Limit_TransactionLimitRequest = New Update_Limit_TransactionLimitRequest()
            inValue.v_DT = v_DT
            CType(Me,ISDFComplianceService).Update_Limit_TransactionLimit(inValue)
        End Sub
        
        ''' <summary>
        ''' Same-named overload pair for the check-level lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevel(ByVal request As Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelRequest) As Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelResponse Implements ISDFComplianceService.Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevel
            Return MyBase.Channel.Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevel(request)
        End Function
        
        ''' <summary>
        ''' v_iCheckLevel is an Integer and therefore always sent, as 0 when the caller has no
        ''' value.
        ''' </summary>
        Public Function Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevel(ByVal v_sUserID As String, ByVal v_sComplianceAssetClass As String, ByVal v_iCheckLevel As Integer) As dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable
            Dim inValue As Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelRequest = New Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelRequest()
            inValue.v_sUserID = v_sUserID
            inValue.v_sComplianceAssetClass = v_sComplianceAssetClass
            inValue.v_iCheckLevel = v_iCheckLevel
            Dim retVal As Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelResponse = CType(Me,ISDFComplianceService).Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevel(inValue)
            Return retVal.Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair for the type-keyed lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_TransactionLimit_UserComplianceAssetClassType(ByVal request As Get_Limit_TransactionLimit_UserComplianceAssetClassTypeRequest) As Get_Limit_TransactionLimit_UserComplianceAssetClassTypeResponse Implements ISDFComplianceService.Get_Limit_TransactionLimit_UserComplianceAssetClassType
            Return MyBase.Channel.Get_Limit_TransactionLimit_UserComplianceAssetClassType(request)
        End Function
        
        ''' <summary>
        ''' Takes the same first two arguments as the check-level form, but the third is a string
        ''' type code instead of an integer level.
        ''' </summary>
        Public Function Get_Limit_TransactionLimit_UserComplianceAssetClassType(ByVal v_sUserID As String, ByVal v_sComplianceAssetClass As String, ByVal v_sType As String) As dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable
            Dim inValue As Get_Limit_TransactionLimit_UserComplianceAssetClassTypeRequest = New Get_Limit_TransactionLimit_UserComplianceAssetClassTypeRequest()
            inValue.v_sUserID = v_sUserID
            inValue.v_sComplianceAssetClass = v_sComplianceAssetClass
            inValue.v_sType = v_sType
            Dim retVal As Get_Limit_TransactionLimit_UserComplianceAssetClassTypeResponse = CType(Me,ISDFComplianceService).Get_Limit_TransactionLimit_UserComplianceAssetClassType(inValue)
            Return retVal.Get_Limit_TransactionLimit_UserComplianceAssetClassTypeResult
        End Function
        
        ''' <summary>
        ''' Forwards the dealer-limit check request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_CheckDealerLimitByUser(ByVal request As CheckDealerLimitByUserRequest) As CheckDealerLimitByUserResponse Implements ISDFComplianceService.CheckDealerLimitByUser
            Return MyBase.Channel.CheckDealerLimitByUser(request)
        End Function
        
        ''' <summary>
        ''' Returns the response's Boolean result field directly, with no table involved.
        ''' </summary>
        Public Function CheckDealerLimitByUser(ByVal v_sUser As String) As Boolean
            Dim inValue As CheckDealerLimitByUserRequest = New CheckDealerLimitByUserRequest()
            inValue.v_sUser = v_sUser
            Dim retVal As CheckDealerLimitByUserResponse = CType(Me,ISDFComplianceService).CheckDealerLimitByUser(inValue)
            ' A Boolean cannot be Nothing, so callers always receive True or False. A channel
            ' failure appears as an exception, never as False.
            Return retVal.CheckDealerLimitByUserResult
        End Function
        
        ''' <summary>
        ''' Same-named overload of the unfiltered price-limit fetch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_PriceLimit(ByVal request As Get_Limit_PriceLimitRequest) As Get_Limit_PriceLimitResponse Implements ISDFComplianceService.Get_Limit_PriceLimit
            Return MyBase.Channel.Get_Limit_PriceLimit(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request for the whole price-limit table.
        ''' </summary>
        Public Function Get_Limit_PriceLimit() As dsCALSAVOCompliance._Limit_PriceLimitCalsavoDataTable
            Dim inValue As Get_Limit_PriceLimitRequest = New Get_Limit_PriceLimitRequest()
            Dim retVal As Get_Limit_PriceLimitResponse = CType(Me,ISDFComplianceService).Get_Limit_PriceLimit(inValue)
            Return retVal.Get_Limit_PriceLimitResult
        End Function
        
        ''' <summary>
        ''' Forwards the price-limit lookup keyed by stock code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_Get_Limit_PriceLimitByStockCode(ByVal request As Get_Limit_PriceLimitByStockCodeRequest) As Get_Limit_PriceLimitByStockCodeResponse Implements ISDFComplianceService.Get_Limit_PriceLimitByStockCode
            Return MyBase.Channel.Get_Limit_PriceLimitByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the same _Limit_PriceLimitCalsavoDataTable as the unfiltered fetch.
        ''' </summary>
        Public Function Get_Limit_PriceLimitByStockCode(ByVal v_sStockCode As String) As dsCALSAVOCompliance._Limit_PriceLimitCalsavoDataTable
            Dim inValue As Get_Limit_PriceLimitByStockCodeRequest = New Get_Limit_PriceLimitByStockCodeRequest()
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As Get_Limit_PriceLimitByStockCodeResponse = CType(Me,ISDFComplianceService).Get_Limit_PriceLimitByStockCode(inValue)
            Return retVal.Get_Limit_PriceLimitByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the price-limit update message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_Update_Limit_PriceLimit(ByVal request As Update_Limit_PriceLimitRequest) As Update_Limit_PriceLimitResponse Implements ISDFComplianceService.Update_Limit_PriceLimit
            Return MyBase.Channel.Update_Limit_PriceLimit(request)
        End Function
        
        ''' <summary>
        ''' Accepts the table from either price-limit lookup.
        ''' </summary>
        Public Sub Update_Limit_PriceLimit(ByVal v_DT As dsCALSAVOCompliance._Limit_PriceLimitCalsavoDataTable)
            Dim inValue As Update_Limit_PriceLimitRequest = New Update_Limit_PriceLimitRequest()
            inValue.v_DT = v_DT
            CType(Me,ISDFComplianceService).Update_Limit_PriceLimit(inValue)
        End Sub
        
        ''' <summary>
        ''' Same-named overload pair for the three-key approval-limit lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_ApprovalLimitByUser_CAClass_Company(ByVal request As Get_Limit_ApprovalLimitByUser_CAClass_CompanyRequest) As Get_Limit_ApprovalLimitByUser_CAClass_CompanyResponse Implements ISDFComplianceService.Get_Limit_ApprovalLimitByUser_CAClass_Company
            Return MyBase.Channel.Get_Limit_ApprovalLimitByUser_CAClass_Company(request)
        End Function
        
        ''' <summary>
        ''' The order is user, class, company. GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany puts
        ''' the class last, after the company, so arguments copied between the two calls need
        ''' reordering.
        ''' </summary>
        Public Function Get_Limit_ApprovalLimitByUser_CAClass_Company(ByVal v_sUserID As String, ByVal v_sCAClass As String, ByVal v_sCompanyID As String) As dsCALSAVOCompliance._Limit_ApprovalLimitCalsavoDataTable
            ' The request fields are set one to one from the parameters, in the same order as
            ' declared.
            Dim inValue As Get_Limit_ApprovalLimitByUser_CAClass_CompanyRequest = New Get_Limit_ApprovalLimitByUser_CAClass_CompanyRequest()
            inValue.v_sUserID = v_sUserID
            inValue.v_sCAClass = v_sCAClass
            inValue.v_sCompanyID = v_sCompanyID
            Dim retVal As Get_Limit_ApprovalLimitByUser_CAClass_CompanyResponse = CType(Me,ISDFComplianceService).Get_Limit_ApprovalLimitByUser_CAClass_Company(inValue)
            Return retVal.Get_Limit_ApprovalLimitByUser_CAClass_CompanyResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair for the two-key approval-limit lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_ApprovalLimitByUser_CAClass(ByVal request As Get_Limit_ApprovalLimitByUser_CAClassRequest) As Get_Limit_ApprovalLimitByUser_CAClassResponse Implements ISDFComplianceService.Get_Limit_ApprovalLimitByUser_CAClass
            Return MyBase.Channel.Get_Limit_ApprovalLimitByUser_CAClass(request)
        End Function
        
        ''' <summary>
        ''' Drops the company argument of the three-key form but returns the same table type.
        ''' </summary>
        Public Function Get_Limit_ApprovalLimitByUser_CAClass(ByVal v_sUserID As String, ByVal v_sCAClass As String) As dsCALSAVOCompliance._Limit_ApprovalLimitCalsavoDataTable
            Dim inValue As Get_Limit_ApprovalLimitByUser_CAClassRequest = New Get_Limit_ApprovalLimitByUser_CAClassRequest()
            inValue.v_sUserID = v_sUserID
            inValue.v_sCAClass = v_sCAClass
            Dim retVal As Get_Limit_ApprovalLimitByUser_CAClassResponse = CType(Me,ISDFComplianceService).Get_Limit_ApprovalLimitByUser_CAClass(inValue)
            Return retVal.Get_Limit_ApprovalLimitByUser_CAClassResult
        End Function
        
        ''' <summary>
        ''' Forwards the approval-limit lookup keyed by user only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_Get_Limit_ApprovalLimitByUser(ByVal request As Get_Limit_ApprovalLimitByUserRequest) As Get_Limit_ApprovalLimitByUserResponse Implements ISDFComplianceService.Get_Limit_ApprovalLimitByUser
            Return MyBase.Channel.Get_Limit_ApprovalLimitByUser(request)
        End Function
        
        ''' <summary>
        ''' The broadest approval-limit query, keyed by user alone.
        ''' </summary>
        Public Function Get_Limit_ApprovalLimitByUser(ByVal v_sUserID As String) As dsCALSAVOCompliance._Limit_ApprovalLimitCalsavoDataTable
            Dim inValue As Get_Limit_ApprovalLimitByUserRequest = New Get_Limit_ApprovalLimitByUserRequest()
            inValue.v_sUserID = v_sUserID
            Dim retVal As Get_Limit_ApprovalLimitByUserResponse = CType(Me,ISDFComplianceService).Get_Limit_ApprovalLimitByUser(inValue)
            Return retVal.Get_Limit_ApprovalLimitByUserResult
        End Function
        
        ''' <summary>
        ''' Forwards the approval-limit update message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_Update_Limit_ApprovalLimit(ByVal request As Update_Limit_ApprovalLimitRequest) As Update_Limit_ApprovalLimitResponse Implements ISDFComplianceService.Update_Limit_ApprovalLimit
            Return MyBase.Channel.Update_Limit_ApprovalLimit(request)
        End Function
        
        ''' <summary>
        ''' Accepts _Limit_ApprovalLimitCalsavoDataTable, which all three approval-limit lookups
        ''' return.
        ''' </summary>
        Public Sub Update_Limit_ApprovalLimit(ByVal v_DT As dsCALSAVOCompliance._Limit_ApprovalLimitCalsavoDataTable)
            Dim inValue As Update_Limit_ApprovalLimitRequest = New Update_Limit_ApprovalLimitRequest()
            inValue.v_DT = v_DT
            CType(Me,ISDFComplianceService).Update_Limit_ApprovalLimit(inValue)
        End Sub
        
        ''' <summary>
        ''' Same-named overload of the unfiltered tenor-limit fetch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_TenorLimit(ByVal request As Get_Limit_TenorLimitRequest) As Get_Limit_TenorLimitResponse Implements ISDFComplianceService.Get_Limit_TenorLimit
            Return MyBase.Channel.Get_Limit_TenorLimit(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request for the whole tenor-limit table.
        ''' </summary>
        Public Function Get_Limit_TenorLimit() As dsCALSAVOCompliance._Limit_TenorLimitCalsavoDataTable
            Dim inValue As Get_Limit_TenorLimitRequest = New Get_Limit_TenorLimitRequest()
            Dim retVal As Get_Limit_TenorLimitResponse = CType(Me,ISDFComplianceService).Get_Limit_TenorLimit(inValue)
            Return retVal.Get_Limit_TenorLimitResult
        End Function
        
        ''' <summary>
        ''' Forwards the tenor-limit update message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_Update_Limit_TenorLimit(ByVal request As Update_Limit_TenorLimitRequest) As Update_Limit_TenorLimitResponse Implements ISDFComplianceService.Update_Limit_TenorLimit
            Return MyBase.Channel.Update_Limit_TenorLimit(request)
        End Function
        
        ''' <summary>
        ''' Accepts the table from any of the three tenor-limit lookups.
        ''' </summary>
        Public Sub Update_Limit_TenorLimit(ByVal v_DT As dsCALSAVOCompliance._Limit_TenorLimitCalsavoDataTable)
            Dim inValue As Update_Limit_TenorLimitRequest = New Update_Limit_TenorLimitRequest()
            inValue.v_DT = v_DT
            CType(Me,ISDFComplianceService).Update_Limit_TenorLimit(inValue)
        End Sub
        
        ''' <summary>
        ''' Same-named overload pair for the fund and product-type lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_TenorLimitByFund_ProductType(ByVal request As Get_Limit_TenorLimitByFund_ProductTypeRequest) As Get_Limit_TenorLimitByFund_ProductTypeResponse Implements ISDFComplianceService.Get_Limit_TenorLimitByFund_ProductType
            Return MyBase.Channel.Get_Limit_TenorLimitByFund_ProductType(request)
        End Function
        
        ''' <summary>
        ''' Fund code comes first and product type second.
        ''' </summary>
        Public Function Get_Limit_TenorLimitByFund_ProductType(ByVal v_sFundCode As String, ByVal v_sProductType As String) As dsCALSAVOCompliance._Limit_TenorLimitCalsavoDataTable
            Dim inValue As Get_Limit_TenorLimitByFund_ProductTypeRequest = New Get_Limit_TenorLimitByFund_ProductTypeRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sProductType = v_sProductType
            Dim retVal As Get_Limit_TenorLimitByFund_ProductTypeResponse = CType(Me,ISDFComplianceService).Get_Limit_TenorLimitByFund_ProductType(inValue)
            Return retVal.Get_Limit_TenorLimitByFund_ProductTypeResult
        End Function
        
        ''' <summary>
        ''' Forwards the tenor-limit lookup keyed by fund.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_Get_Limit_TenorLimitByFund(ByVal request As Get_Limit_TenorLimitByFundRequest) As Get_Limit_TenorLimitByFundResponse Implements ISDFComplianceService.Get_Limit_TenorLimitByFund
            Return MyBase.Channel.Get_Limit_TenorLimitByFund(request)
        End Function
        
        ''' <summary>
        ''' Keyed by fund code only, returning the same table type as the two-key form.
        ''' </summary>
        Public Function Get_Limit_TenorLimitByFund(ByVal v_sFundCode As String) As dsCALSAVOCompliance._Limit_TenorLimitCalsavoDataTable
            Dim inValue As Get_Limit_TenorLimitByFundRequest = New Get_Limit_TenorLimitByFundRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As Get_Limit_TenorLimitByFundResponse = CType(Me,ISDFComplianceService).Get_Limit_TenorLimitByFund(inValue)
            Return retVal.Get_Limit_TenorLimitByFundResult
        End Function
        
        ''' <summary>
        ''' Same-named overload of the unfiltered e-mail alert list fetch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_EmailAlertListCalsavo(ByVal request As Get_Limit_EmailAlertListCalsavoRequest) As Get_Limit_EmailAlertListCalsavoResponse Implements ISDFComplianceService.Get_Limit_EmailAlertListCalsavo
            Return MyBase.Channel.Get_Limit_EmailAlertListCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request for the whole alert list.
        ''' </summary>
        Public Function Get_Limit_EmailAlertListCalsavo() As dsCALSAVOCompliance._Limit_EmailAlertListCalsavoDataTable
            Dim inValue As Get_Limit_EmailAlertListCalsavoRequest = New Get_Limit_EmailAlertListCalsavoRequest()
            Dim retVal As Get_Limit_EmailAlertListCalsavoResponse = CType(Me,ISDFComplianceService).Get_Limit_EmailAlertListCalsavo(inValue)
            Return retVal.Get_Limit_EmailAlertListCalsavoResult
        End Function
        
        ''' <summary>
        ''' Forwards the alert-list lookup keyed by alert type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_Get_Limit_EmailAlertListCalsavoByAlertType(ByVal request As Get_Limit_EmailAlertListCalsavoByAlertTypeRequest) As Get_Limit_EmailAlertListCalsavoByAlertTypeResponse Implements ISDFComplianceService.Get_Limit_EmailAlertListCalsavoByAlertType
            Return MyBase.Channel.Get_Limit_EmailAlertListCalsavoByAlertType(request)
        End Function
        
        ''' <summary>
        ''' The alert type is copied as given.
        ''' </summary>
        Public Function Get_Limit_EmailAlertListCalsavoByAlertType(ByVal v_sAlertType As String) As dsCALSAVOCompliance._Limit_EmailAlertListCalsavoDataTable
            Dim inValue As Get_Limit_EmailAlertListCalsavoByAlertTypeRequest = New Get_Limit_EmailAlertListCalsavoByAlertTypeRequest()
            inValue.v_sAlertType = v_sAlertType
            Dim retVal As Get_Limit_EmailAlertListCalsavoByAlertTypeResponse = CType(Me,ISDFComplianceService).Get_Limit_EmailAlertListCalsavoByAlertType(inValue)
            Return retVal.Get_Limit_EmailAlertListCalsavoByAlertTypeResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair for the e-mail lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_EmailAlertListCalsavoByEmail(ByVal request As Get_Limit_EmailAlertListCalsavoByEmailRequest) As Get_Limit_EmailAlertListCalsavoByEmailResponse Implements ISDFComplianceService.Get_Limit_EmailAlertListCalsavoByEmail
            Return MyBase.Channel.Get_Limit_EmailAlertListCalsavoByEmail(request)
        End Function
        
        ''' <summary>
        ''' Despite the ByEmail name, both the address and the alert type are sent, with the address
        ''' first.
        ''' </summary>
        Public Function Get_Limit_EmailAlertListCalsavoByEmail(ByVal v_sEmail As String, ByVal v_sAlertType As String) As dsCALSAVOCompliance._Limit_EmailAlertListCalsavoDataTable
            Dim inValue As Get_Limit_EmailAlertListCalsavoByEmailRequest = New Get_Limit_EmailAlertListCalsavoByEmailRequest()
            inValue.v_sEmail = v_sEmail
            inValue.v_sAlertType = v_sAlertType
            Dim retVal As Get_Limit_EmailAlertListCalsavoByEmailResponse = CType(Me,ISDFComplianceService).Get_Limit_EmailAlertListCalsavoByEmail(inValue)
            Return retVal.Get_Limit_EmailAlertListCalsavoByEmailResult
        End Function
        
        ''' <summary>
        ''' Forwards the alert-list update message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_Update_Limit_EmailAlertListCalsavo(ByVal request As Update_Limit_EmailAlertListCalsavoRequest) As Update_Limit_EmailAlertListCalsavoResponse Implements ISDFComplianceService.Update_Limit_EmailAlertListCalsavo
            Return MyBase.Channel.Update_Limit_EmailAlertListCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Accepts _Limit_EmailAlertListCalsavoDataTable from any of the three alert lookups.
        ''' </summary>
        Public Sub Update_Limit_EmailAlertListCalsavo(ByVal v_DT As dsCALSAVOCompliance._Limit_EmailAlertListCalsavoDataTable)
            Dim inValue As Update_Limit_EmailAlertListCalsavoRequest = New Update_Limit_EmailAlertListCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me,ISDFComplianceService).Update_Limit_EmailAlertListCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Same-named overload of the unfiltered threshold-tier fetch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaDORDAVIOThresholdTierCalsavo(ByVal request As GetaaDORDAVIOThresholdTierCalsavoRequest) As GetaaDORDAVIOThresholdTierCalsavoResponse Implements ISDFComplianceService.GetaaDORDAVIOThresholdTierCalsavo
            Return MyBase.Channel.GetaaDORDAVIOThresholdTierCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request for the whole tier table.
        ''' </summary>
        Public Function GetaaDORDAVIOThresholdTierCalsavo() As dsCALSAVOCompliance.aaDORDAVIOThresholdTierCalsavoDataTable
            Dim inValue As GetaaDORDAVIOThresholdTierCalsavoRequest = New GetaaDORDAVIOThresholdTierCalsavoRequest()
            Dim retVal As GetaaDORDAVIOThresholdTierCalsavoResponse = CType(Me,ISDFComplianceService).GetaaDORDAVIOThresholdTierCalsavo(inValue)
            Return retVal.GetaaDORDAVIOThresholdTierCalsavoResult
        End Function
        
        ''' <summary>
        ''' Forwards the tier lookup keyed by tier ID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetaaDORDAVIOThresholdTierCalsavoByTierID(ByVal request As GetaaDORDAVIOThresholdTierCalsavoByTierIDRequest) As GetaaDORDAVIOThresholdTierCalsavoByTierIDResponse Implements ISDFComplianceService.GetaaDORDAVIOThresholdTierCalsavoByTierID
            Return MyBase.Channel.GetaaDORDAVIOThresholdTierCalsavoByTierID(request)
        End Function
        
        ''' <summary>
        ''' The tier ID is a string here, not a number.
        ''' </summary>
        Public Function GetaaDORDAVIOThresholdTierCalsavoByTierID(ByVal v_sTierID As String) As dsCALSAVOCompliance.aaDORDAVIOThresholdTierCalsavoDataTable
            Dim inValue As GetaaDORDAVIOThresholdTierCalsavoByTierIDRequest = New GetaaDORDAVIOThresholdTierCalsavoByTierIDRequest()
            inValue.v_sTierID = v_sTierID
            Dim retVal As GetaaDORDAVIOThresholdTierCalsavoByTierIDResponse = CType(Me,ISDFComplianceService).GetaaDORDAVIOThresholdTierCalsavoByTierID(inValue)
            Return retVal.GetaaDORDAVIOThresholdTierCalsavoByTierIDResult
        End Function
        
        ''' <summary>
        ''' Same-named overload for the ActiveNoTrigger fetch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaDORDAVIOThresholdTierCalsavoByActiveNoTrigger(ByVal request As GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerRequest) As GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerResponse Implements ISDFComplianceService.GetaaDORDAVIOThresholdTierCalsavoByActiveNoTrigger
            Return MyBase.Channel.GetaaDORDAVIOThresholdTierCalsavoByActiveNoTrigger(request)
        End Function
        
        ''' <summary>
        ''' Takes no argument. The selection is fixed by the operation called, not by anything the
        ''' caller passes.
        ''' </summary>
        Public Function GetaaDORDAVIOThresholdTierCalsavoByActiveNoTrigger() As dsCALSAVOCompliance.aaDORDAVIOThresholdTierCalsavoDataTable
            Dim inValue As GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerRequest = New GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerRequest()
            Dim retVal As GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerResponse = CType(Me,ISDFComplianceService).GetaaDORDAVIOThresholdTierCalsavoByActiveNoTrigger(inValue)
            Return retVal.GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerResult
        End Function
        
        ''' <summary>
        ''' Forwards the threshold-tier update message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_UpdateaaDORDAVIOThresholdTierCalsavo(ByVal request As UpdateaaDORDAVIOThresholdTierCalsavoRequest) As UpdateaaDORDAVIOThresholdTierCalsavoResponse Implements ISDFComplianceService.UpdateaaDORDAVIOThresholdTierCalsavo
            Return MyBase.Channel.UpdateaaDORDAVIOThresholdTierCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Accepts the aaDORDAVIOThresholdTierCalsavoDataTable type that all three tier lookups
        ''' return.
        ''' </summary>
        Public Sub UpdateaaDORDAVIOThresholdTierCalsavo(ByVal v_DT As dsCALSAVOCompliance.aaDORDAVIOThresholdTierCalsavoDataTable)
            Dim inValue As UpdateaaDORDAVIOThresholdTierCalsavoRequest = New UpdateaaDORDAVIOThresholdTierCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me,ISDFComplianceService).UpdateaaDORDAVIOThresholdTierCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the delegation-history lookup keyed by ID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_Get_Limit_DelegationHstByID(ByVal request As Get_Limit_DelegationHstByIDRequest) As Get_Limit_DelegationHstByIDResponse Implements ISDFComplianceService.Get_Limit_DelegationHstByID
            Return MyBase.Channel.Get_Limit_DelegationHstByID(request)
        End Function
        
        ''' <summary>
        ''' Delegation tables come from DsProRskMo, not dsCALSAVOCompliance. A table from one
        ''' dataset cannot be passed where the other is expected.
        ''' </summary>
        Public Function Get_Limit_DelegationHstByID(ByVal v_sID As String) As DsProRskMo._Limit_DelegationHstDataTable
            ' The ID is a string and is copied unchanged.
            Dim inValue As Get_Limit_DelegationHstByIDRequest = New Get_Limit_DelegationHstByIDRequest()
            inValue.v_sID = v_sID
            Dim retVal As Get_Limit_DelegationHstByIDResponse = CType(Me,ISDFComplianceService).Get_Limit_DelegationHstByID(inValue)
            Return retVal.Get_Limit_DelegationHstByIDResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair for the existing-record check.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_DelegationHstByExistRecordCheck(ByVal request As Get_Limit_DelegationHstByExistRecordCheckRequest) As Get_Limit_DelegationHstByExistRecordCheckResponse Implements ISDFComplianceService.Get_Limit_DelegationHstByExistRecordCheck
            Return MyBase.Channel.Get_Limit_DelegationHstByExistRecordCheck(request)
        End Function
        
        ''' <summary>
        ''' Takes six arguments in the order from user, to user, type, asset class, check date,
        ''' company. v_dtCheckDate is a Date value type and is always sent.
        ''' </summary>
        Public Function Get_Limit_DelegationHstByExistRecordCheck(ByVal v_sFromUser As String, ByVal v_sToUser As String, ByVal v_sType As String, ByVal v_sCAClass As String, ByVal v_dtCheckDate As Date, ByVal v_sCompanyID As String) As DsProRskMo._Limit_DelegationHstDataTable
            Dim inValue As Get_Limit_DelegationHstByExistRecordCheckRequest = New Get_Limit_DelegationHstByExistRecordCheckRequest()
            inValue.v_sFromUser = v_sFromUser
            inValue.v_sToUser = v_sToUser
            inValue.v_sType = v_sType
            inValue.v_sCAClass = v_sCAClass
            inValue.v_dtCheckDate = v_dtCheckDate
            inValue.v_sCompanyID = v_sCompanyID
            Dim retVal As Get_Limit_DelegationHstByExistRecordCheckResponse = CType(Me,ISDFComplianceService).Get_Limit_DelegationHstByExistRecordCheck(inValue)
            Return retVal.Get_Limit_DelegationHstByExistRecordCheckResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair for the lookup by delegating user.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_DelegationHstByDELUser(ByVal request As Get_Limit_DelegationHstByDELUserRequest) As Get_Limit_DelegationHstByDELUserResponse Implements ISDFComplianceService.Get_Limit_DelegationHstByDELUser
            Return MyBase.Channel.Get_Limit_DelegationHstByDELUser(request)
        End Function
        
        ''' <summary>
        ''' The order is from user, business date, type. In the existing-record check the type comes
        ''' before the date, so arguments copied between the two calls need reordering.
        ''' </summary>
        Public Function Get_Limit_DelegationHstByDELUser(ByVal v_sFromUser As String, ByVal v_dtBizDate As Date, ByVal v_sType As String) As DsProRskMo._Limit_DelegationHstDataTable
            Dim inValue As Get_Limit_DelegationHstByDELUserRequest = New Get_Limit_DelegationHstByDELUserRequest()
            inValue.v_sFromUser = v_sFromUser
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_sType = v_sType
            Dim retVal As Get_Limit_DelegationHstByDELUserResponse = CType(Me,ISDFComplianceService).Get_Limit_DelegationHstByDELUser(inValue)
            Return retVal.Get_Limit_DelegationHstByDELUserResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair for the receiving-user start-date lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_DelegationHstByRecUserCAClassCompanyStartDate(ByVal request As Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateRequest) As Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateResponse Implements ISDFComplianceService.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDate
            Return MyBase.Channel.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDate(request)
        End Function
        
        ''' <summary>
        ''' Returns a Double instead of a table, taken straight from the response's result field.
        ''' </summary>
        Public Function Get_Limit_DelegationHstByRecUserCAClassCompanyStartDate(ByVal v_sToUser As String, ByVal v_sCAClass As String, ByVal v_sCompany As String, ByVal v_dtStartDate As Date) As Double
            Dim inValue As Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateRequest = New Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateRequest()
            inValue.v_sToUser = v_sToUser
            inValue.v_sCAClass = v_sCAClass
            inValue.v_sCompany = v_sCompany
            inValue.v_dtStartDate = v_dtStartDate
            Dim retVal As Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateResponse = CType(Me,ISDFComplianceService).Get_Limit_DelegationHstByRecUserCAClassCompanyStartDate(inValue)
            Return retVal.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair for the receiving-user date lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_DelegationHstByRecUserCAClassDate(ByVal request As Get_Limit_DelegationHstByRecUserCAClassDateRequest) As Get_Limit_DelegationHstByRecUserCAClassDateResponse Implements ISDFComplianceService.Get_Limit_DelegationHstByRecUserCAClassDate
            Return MyBase.Channel.Get_Limit_DelegationHstByRecUserCAClassDate(request)
        End Function
        
        ''' <summary>
        ''' Returns _Limit_DelegationHst_UserDataTable, which Update_Limit_DelegationHst does not
        ''' accept.
        ''' </summary>
        Public Function Get_Limit_DelegationHstByRecUserCAClassDate(ByVal v_sToUser As String, ByVal v_sCAClass As String, ByVal v_dtDate As Date) As DsProRskMo._Limit_DelegationHst_UserDataTable
            Dim inValue As Get_Limit_DelegationHstByRecUserCAClassDateRequest = New Get_Limit_DelegationHstByRecUserCAClassDateRequest()
            inValue.v_sToUser = v_sToUser
            inValue.v_sCAClass = v_sCAClass
            inValue.v_dtDate = v_dtDate
            Dim retVal As Get_Limit_DelegationHstByRecUserCAClassDateResponse = CType(Me,ISDFComplianceService).Get_Limit_DelegationHstByRecUserCAClassDate(inValue)
            Return retVal.Get_Limit_DelegationHstByRecUserCAClassDateResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair for the delegating-user date check.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_DelegationHstByFromUserCAClassCompanyDate(ByVal request As Get_Limit_DelegationHstByFromUserCAClassCompanyDateRequest) As Get_Limit_DelegationHstByFromUserCAClassCompanyDateResponse Implements ISDFComplianceService.Get_Limit_DelegationHstByFromUserCAClassCompanyDate
            Return MyBase.Channel.Get_Limit_DelegationHstByFromUserCAClassCompanyDate(request)
        End Function
        
        ''' <summary>
        ''' Takes the same four-argument shape as the receiving-user Double query above, but is
        ''' keyed on the from user and returns a Boolean.
        ''' </summary>
        Public Function Get_Limit_DelegationHstByFromUserCAClassCompanyDate(ByVal v_sFromUser As String, ByVal v_sCAClass As String, ByVal v_sCompany As String, ByVal v_dtStartDate As Date) As Boolean
            Dim inValue As Get_Limit_DelegationHstByFromUserCAClassCompanyDateRequest = New Get_Limit_DelegationHstByFromUserCAClassCompanyDateRequest()
            inValue.v_sFromUser = v_sFromUser
            inValue.v_sCAClass = v_sCAClass
            inValue.v_sCompany = v_sCompany
            inValue.v_dtStartDate = v_dtStartDate
            Dim retVal As Get_Limit_DelegationHstByFromUserCAClassCompanyDateResponse = CType(Me,ISDFComplianceService).Get_Limit_DelegationHstByFromUserCAClassCompanyDate(inValue)
            Return retVal.Get_Limit_DelegationHstByFromUserCAClassCompanyDateResult
        End Function
        
        ''' <summary>
        ''' Forwards the delegation-history update message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_Update_Limit_DelegationHst(ByVal request As Update_Limit_DelegationHstRequest) As Update_Limit_DelegationHstResponse Implements ISDFComplianceService.Update_Limit_DelegationHst
            Return MyBase.Channel.Update_Limit_DelegationHst(request)
        End Function
        
        ''' <summary>
        ''' Accepts _Limit_DelegationHstDataTable, the type returned by the ID, existing-record and
        ''' delegating-user lookups.
        ''' </summary>
        Public Sub Update_Limit_DelegationHst(ByVal v_DT As DsProRskMo._Limit_DelegationHstDataTable)
            Dim inValue As Update_Limit_DelegationHstRequest = New Update_Limit_DelegationHstRequest()
            inValue.v_DT = v_DT
            CType(Me,ISDFComplianceService).Update_Limit_DelegationHst(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the approval count request keyed by transaction ID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetFoDORDAVIOApprovalTrnCountByID(ByVal request As GetFoDORDAVIOApprovalTrnCountByIDRequest) As GetFoDORDAVIOApprovalTrnCountByIDResponse Implements ISDFComplianceService.GetFoDORDAVIOApprovalTrnCountByID
            Return MyBase.Channel.GetFoDORDAVIOApprovalTrnCountByID(request)
        End Function
        
        ''' <summary>
        ''' The count comes back as a Double, and the request field is named v_sTrxID.
        ''' </summary>
        Public Function GetFoDORDAVIOApprovalTrnCountByID(ByVal v_sTrxID As String) As Double
            Dim inValue As GetFoDORDAVIOApprovalTrnCountByIDRequest = New GetFoDORDAVIOApprovalTrnCountByIDRequest()
            inValue.v_sTrxID = v_sTrxID
            Dim retVal As GetFoDORDAVIOApprovalTrnCountByIDResponse = CType(Me,ISDFComplianceService).GetFoDORDAVIOApprovalTrnCountByID(inValue)
            Return retVal.GetFoDORDAVIOApprovalTrnCountByIDResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair for the count by transaction and approver.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy(ByVal request As GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByRequest) As GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByResponse Implements ISDFComplianceService.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy
            Return MyBase.Channel.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy(request)
        End Function
        
        ''' <summary>
        ''' The transaction argument here is named v_sTranID, not v_sTrxID, so code copied from the
        ''' previous method needs renaming.
        ''' </summary>
        Public Function GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy(ByVal v_sTranID As String, ByVal v_sApprovedBy As String) As Double
            Dim inValue As GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByRequest = New GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByRequest()
            inValue.v_sTranID = v_sTranID
            inValue.v_sApprovedBy = v_sApprovedBy
            Dim retVal As GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByResponse = CType(Me,ISDFComplianceService).GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy(inValue)
            Return retVal.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair for the EQT total.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany(ByVal request As GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyRequest) As GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyResponse Implements ISDFComplianceService.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany
            Return MyBase.Channel.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany(request)
        End Function
        
        ''' <summary>
        ''' The order is user, date, company, returning a Double total.
        ''' </summary>
        Public Function GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany(ByVal v_sUser As String, ByVal v_dtDate As Date, ByVal v_sCompanyID As String) As Double
            Dim inValue As GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyRequest = New GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyRequest()
            inValue.v_sUser = v_sUser
            inValue.v_dtDate = v_dtDate
            inValue.v_sCompanyID = v_sCompanyID
            Dim retVal As GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyResponse = CType(Me,ISDFComplianceService).GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany(inValue)
            Return retVal.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair for the approval rows by transaction and approver.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy(ByVal request As GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByRequest) As GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByResponse Implements ISDFComplianceService.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy
            Return MyBase.Channel.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy(request)
        End Function
        
        ''' <summary>
        ''' Returns FoDORDAVIOApprovalTrnDataTable from DsProRskMo, the same type UpdateFoDORDAVIOApprovalTrn
        ''' takes, so these rows can be edited and sent back.
        ''' </summary>
        Public Function GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy(ByVal v_sID As String, ByVal v_sApprovedBy As String) As DsProRskMo.FoDORDAVIOApprovalTrnDataTable
            ' The transaction key goes into v_sID here, which differs from the v_sTranID used by
            ' the count call for the same pair of keys.
            Dim inValue As GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByRequest = New GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByRequest()
            inValue.v_sID = v_sID
            inValue.v_sApprovedBy = v_sApprovedBy
            Dim retVal As GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByResponse = CType(Me,ISDFComplianceService).GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy(inValue)
            Return retVal.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByResult
        End Function
        
        ''' <summary>
        ''' Forwards the approval lookup keyed by approval ID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetFoDORDAVIOApproalTrnByApprovalID(ByVal request As GetFoDORDAVIOApproalTrnByApprovalIDRequest) As GetFoDORDAVIOApproalTrnByApprovalIDResponse Implements ISDFComplianceService.GetFoDORDAVIOApproalTrnByApprovalID
            Return MyBase.Channel.GetFoDORDAVIOApproalTrnByApprovalID(request)
        End Function
        
        ''' <summary>
        ''' Returns the same FoDORDAVIOApprovalTrnDataTable as the other approval row lookups.
        ''' </summary>
        Public Function GetFoDORDAVIOApproalTrnByApprovalID(ByVal v_sApprovalID As String) As DsProRskMo.FoDORDAVIOApprovalTrnDataTable
            Dim inValue As GetFoDORDAVIOApproalTrnByApprovalIDRequest = New GetFoDORDAVIOApproalTrnByApprovalIDRequest()
            inValue.v_sApprovalID = v_sApprovalID
            Dim retVal As GetFoDORDAVIOApproalTrnByApprovalIDResponse = CType(Me,ISDFComplianceService).GetFoDORDAVIOApproalTrnByApprovalID(inValue)
            Return retVal.GetFoDORDAVIOApproalTrnByApprovalIDResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair for the trade-date lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy(ByVal request As GetFoDORDAVIOApprovalTrnByTradeDateApprovedByRequest) As GetFoDORDAVIOApprovalTrnByTradeDateApprovedByResponse Implements ISDFComplianceService.GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy
            Return MyBase.Channel.GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy(request)
        End Function
        
        ''' <summary>
        ''' The trade date comes first and the approver second. The Date is a value type and is
        ''' always sent.
        ''' </summary>
        Public Function GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy(ByVal v_dtTradeDate As Date, ByVal v_sApprovedBy As String) As DsProRskMo.FoDORDAVIOApprovalTrnDataTable
            Dim inValue As GetFoDORDAVIOApprovalTrnByTradeDateApprovedByRequest = New GetFoDORDAVIOApprovalTrnByTradeDateApprovedByRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sApprovedBy = v_sApprovedBy
            Dim retVal As GetFoDORDAVIOApprovalTrnByTradeDateApprovedByResponse = CType(Me,ISDFComplianceService).GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy(inValue)
            Return retVal.GetFoDORDAVIOApprovalTrnByTradeDateApprovedByResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair for the BND total.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany(ByVal request As GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyRequest) As GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyResponse Implements ISDFComplianceService.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany
            Return MyBase.Channel.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany(request)
        End Function
        
        ''' <summary>
        ''' Takes the same first three arguments as the EQT total, plus the asset class as a fourth,
        ''' and also returns a Double.
        ''' </summary>
        Public Function GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany(ByVal v_sUser As String, ByVal v_dtDate As Date, ByVal v_sCompanyID As String, ByVal v_sCAClass As String) As Double
            Dim inValue As GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyRequest = New GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyRequest()
            inValue.v_sUser = v_sUser
            inValue.v_dtDate = v_dtDate
            inValue.v_sCompanyID = v_sCompanyID
            inValue.v_sCAClass = v_sCAClass
            Dim retVal As GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyResponse = CType(Me,ISDFComplianceService).GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany(inValue)
            Return retVal.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyResult
        End Function
        
        ''' <summary>
        ''' Forwards the approval-row update message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_UpdateFoDORDAVIOApprovalTrn(ByVal request As UpdateFoDORDAVIOApprovalTrnRequest) As UpdateFoDORDAVIOApprovalTrnResponse Implements ISDFComplianceService.UpdateFoDORDAVIOApprovalTrn
            Return MyBase.Channel.UpdateFoDORDAVIOApprovalTrn(request)
        End Function
        
        ''' <summary>
        ''' Accepts FoDORDAVIOApprovalTrnDataTable from any of the three approval row lookups.
        ''' </summary>
        Public Sub UpdateFoDORDAVIOApprovalTrn(ByVal v_DT As DsProRskMo.FoDORDAVIOApprovalTrnDataTable)
            Dim inValue As UpdateFoDORDAVIOApprovalTrnRequest = New UpdateFoDORDAVIOApprovalTrnRequest()
            inValue.v_DT = v_DT
            CType(Me,ISDFComplianceService).UpdateFoDORDAVIOApprovalTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the reversal request keyed by transaction ID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_FoAAAAApprovalTrnReverseByEventTrxID(ByVal request As FoAAAAApprovalTrnReverseByEventTrxIDRequest) As FoAAAAApprovalTrnReverseByEventTrxIDResponse Implements ISDFComplianceService.FoAAAAApprovalTrnReverseByEventTrxID
            Return MyBase.Channel.FoAAAAApprovalTrnReverseByEventTrxID(request)
        End Function
        
        ''' <summary>
        ''' A Sub with no table argument: only the transaction ID is sent, and the response is
        ''' dropped.
        ''' </summary>
        Public Sub FoAAAAApprovalTrnReverseByEventTrxID(ByVal v_sTranID As String)
            Dim inValue As FoAAAAApprovalTrnReverseByEventTrxIDRequest = New FoAAAAApprovalTrnReverseByEventTrxIDRequest()
            inValue.v_sTranID = v_sTranID
            CType(Me,ISDFComplianceService).FoAAAAApprovalTrnReverseByEventTrxID(inValue)
        End Sub
        
        ''' <summary>
        ''' Same-named overload of the client-status list fetch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAML_ClientStatusList(ByVal request As GetAML_ClientStatusListRequest) As GetAML_ClientStatusListResponse Implements ISDFComplianceService.GetAML_ClientStatusList
            Return MyBase.Channel.GetAML_ClientStatusList(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request for the whole client-status list.
        ''' </summary>
        Public Function GetAML_ClientStatusList() As dsCALSAVOCompliance.AML_ClientStatusListDataTable
            Dim inValue As GetAML_ClientStatusListRequest = New GetAML_ClientStatusListRequest()
            Dim retVal As GetAML_ClientStatusListResponse = CType(Me,ISDFComplianceService).GetAML_ClientStatusList(inValue)
            Return retVal.GetAML_ClientStatusListResult
        End Function
        
        ''' <summary>
        ''' Forwards the client-status update message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_UpdateAML_ClientStatusList(ByVal request As UpdateAML_ClientStatusListRequest) As UpdateAML_ClientStatusListResponse Implements ISDFComplianceService.UpdateAML_ClientStatusList
            Return MyBase.Channel.UpdateAML_ClientStatusList(request)
        End Function
        
        ''' <summary>
        ''' Accepts the AML_ClientStatusListDataTable returned by GetAML_ClientStatusList.
        ''' </summary>
        Public Sub UpdateAML_ClientStatusList(ByVal v_DT As dsCALSAVOCompliance.AML_ClientStatusListDataTable)
            Dim inValue As UpdateAML_ClientStatusListRequest = New UpdateAML_ClientStatusListRequest()
            inValue.v_DT = v_DT
            CType(Me,ISDFComplianceService).UpdateAML_ClientStatusList(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the product-group lookup request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetAMLProductGroupByProductGroup(ByVal request As GetAMLProductGroupByProductGroupRequest) As GetAMLProductGroupByProductGroupResponse Implements ISDFComplianceService.GetAMLProductGroupByProductGroup
            Return MyBase.Channel.GetAMLProductGroupByProductGroup(request)
        End Function
        
        ''' <summary>
        ''' Keyed by product group alone.
        ''' </summary>
        Public Function GetAMLProductGroupByProductGroup(ByVal v_sProductGroup As String) As dsCALSAVOCompliance.AML_ProductGroupCalsavoDataTable
            Dim inValue As GetAMLProductGroupByProductGroupRequest = New GetAMLProductGroupByProductGroupRequest()
            inValue.v_sProductGroup = v_sProductGroup
            Dim retVal As GetAMLProductGroupByProductGroupResponse = CType(Me,ISDFComplianceService).GetAMLProductGroupByProductGroup(inValue)
            Return retVal.GetAMLProductGroupByProductGroupResult
        End Function
        
        ''' <summary>
        ''' Forwards the product-group update message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_UpdateAMLProductGroup(ByVal request As UpdateAMLProductGroupRequest) As UpdateAMLProductGroupResponse Implements ISDFComplianceService.UpdateAMLProductGroup
            Return MyBase.Channel.UpdateAMLProductGroup(request)
        End Function
        
        ''' <summary>
        ''' Accepts AML_ProductGroupCalsavoDataTable.
        ''' </summary>
        Public Sub UpdateAMLProductGroup(ByVal v_DT As dsCALSAVOCompliance.AML_ProductGroupCalsavoDataTable)
            Dim inValue As UpdateAMLProductGroupRequest = New UpdateAMLProductGroupRequest()
            inValue.v_DT = v_DT
            CType(Me,ISDFComplianceService).UpdateAMLProductGroup(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the rule lookup keyed by product group.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetAMLRuleByProductGroup(ByVal request As GetAMLRuleByProductGroupRequest) As GetAMLRuleByProductGroupResponse Implements ISDFComplianceService.GetAMLRuleByProductGroup
            Return MyBase.Channel.GetAMLRuleByProductGroup(request)
        End Function
        
        ''' <summary>
        ''' Returns AML_RuleDataTable, the type UpdateAMLRule takes.
        ''' </summary>
        Public Function GetAMLRuleByProductGroup(ByVal v_sProductGroup As String) As dsCALSAVOCompliance.AML_RuleDataTable
            Dim inValue As GetAMLRuleByProductGroupRequest = New GetAMLRuleByProductGroupRequest()
            inValue.v_sProductGroup = v_sProductGroup
            Dim retVal As GetAMLRuleByProductGroupResponse = CType(Me,ISDFComplianceService).GetAMLRuleByProductGroup(inValue)
            Return retVal.GetAMLRuleByProductGroupResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair for the rule lookup by product group and breach code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAMLRuleByProductGroupAndBreachCode(ByVal request As GetAMLRuleByProductGroupAndBreachCodeRequest) As GetAMLRuleByProductGroupAndBreachCodeResponse Implements ISDFComplianceService.GetAMLRuleByProductGroupAndBreachCode
            Return MyBase.Channel.GetAMLRuleByProductGroupAndBreachCode(request)
        End Function
        
        ''' <summary>
        ''' Product group comes first and breach code second; both are strings.
        ''' </summary>
        Public Function GetAMLRuleByProductGroupAndBreachCode(ByVal v_sProductGroup As String, ByVal v_sBreachCode As String) As dsCALSAVOCompliance.AML_RuleDataTable
            Dim inValue As GetAMLRuleByProductGroupAndBreachCodeRequest = New GetAMLRuleByProductGroupAndBreachCodeRequest()
            inValue.v_sProductGroup = v_sProductGroup
            inValue.v_sBreachCode = v_sBreachCode
            Dim retVal As GetAMLRuleByProductGroupAndBreachCodeResponse = CType(Me,ISDFComplianceService).GetAMLRuleByProductGroupAndBreachCode(inValue)
            Return retVal.GetAMLRuleByProductGroupAndBreachCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the rule update message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_UpdateAMLRule(ByVal request As UpdateAMLRuleRequest) As UpdateAMLRuleResponse Implements ISDFComplianceService.UpdateAMLRule
            Return MyBase.Channel.UpdateAMLRule(request)
        End Function
        
        ''' <summary>
        ''' Accepts the table from either rule lookup.
        ''' </summary>
        Public Sub UpdateAMLRule(ByVal v_DT As dsCALSAVOCompliance.AML_RuleDataTable)
            Dim inValue As UpdateAMLRuleRequest = New UpdateAMLRuleRequest()
            inValue.v_DT = v_DT
            CType(Me,ISDFComplianceService).UpdateAMLRule(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the parameter lookup keyed by ID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetAlgoParamByID(ByVal request As GetAlgoParamByIDRequest) As GetAlgoParamByIDResponse Implements ISDFComplianceService.GetAlgoParamByID
            Return MyBase.Channel.GetAlgoParamByID(request)
        End Function
        
        ''' <summary>
        ''' Returns AML_AlgoParamDataTable, the type UpdateAMLAlgoParam takes.
        ''' </summary>
        Public Function GetAlgoParamByID(ByVal v_sID As String) As dsCALSAVOCompliance.AML_AlgoParamDataTable
            Dim inValue As GetAlgoParamByIDRequest = New GetAlgoParamByIDRequest()
            inValue.v_sID = v_sID
            Dim retVal As GetAlgoParamByIDResponse = CType(Me,ISDFComplianceService).GetAlgoParamByID(inValue)
            Return retVal.GetAlgoParamByIDResult
        End Function
        
        ''' <summary>
        ''' Forwards the parameter lookup keyed by product group.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetAlgoParamByProductGroup(ByVal request As GetAlgoParamByProductGroupRequest) As GetAlgoParamByProductGroupResponse Implements ISDFComplianceService.GetAlgoParamByProductGroup
            Return MyBase.Channel.GetAlgoParamByProductGroup(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type as the ID lookup.
        ''' </summary>
        Public Function GetAlgoParamByProductGroup(ByVal v_sProductGroup As String) As dsCALSAVOCompliance.AML_AlgoParamDataTable
            Dim inValue As GetAlgoParamByProductGroupRequest = New GetAlgoParamByProductGroupRequest()
            inValue.v_sProductGroup = v_sProductGroup
            Dim retVal As GetAlgoParamByProductGroupResponse = CType(Me,ISDFComplianceService).GetAlgoParamByProductGroup(inValue)
            Return retVal.GetAlgoParamByProductGroupResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair for the parameter lookup by product group and breach code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAlgoParamByProductGroupAndBreachCode(ByVal request As GetAlgoParamByProductGroupAndBreachCodeRequest) As GetAlgoParamByProductGroupAndBreachCodeResponse Implements ISDFComplianceService.GetAlgoParamByProductGroupAndBreachCode
            Return MyBase.Channel.GetAlgoParamByProductGroupAndBreachCode(request)
        End Function
        
        ''' <summary>
        ''' Product group comes first and breach code second.
        ''' </summary>
        Public Function GetAlgoParamByProductGroupAndBreachCode(ByVal v_sProductGroup As String, ByVal v_sBreachCode As String) As dsCALSAVOCompliance.AML_AlgoParamDataTable
            Dim inValue As GetAlgoParamByProductGroupAndBreachCodeRequest = New GetAlgoParamByProductGroupAndBreachCodeRequest()
            inValue.v_sProductGroup = v_sProductGroup
            inValue.v_sBreachCode = v_sBreachCode
            Dim retVal As GetAlgoParamByProductGroupAndBreachCodeResponse = CType(Me,ISDFComplianceService).GetAlgoParamByProductGroupAndBreachCode(inValue)
            Return retVal.GetAlgoParamByProductGroupAndBreachCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the parameter update message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_UpdateAMLAlgoParam(ByVal request As UpdateAMLAlgoParamRequest) As UpdateAMLAlgoParamResponse Implements ISDFComplianceService.UpdateAMLAlgoParam
            Return MyBase.Channel.UpdateAMLAlgoParam(request)
        End Function
        
        ''' <summary>
        ''' Accepts the table from any of the three parameter lookups.
        ''' </summary>
        Public Sub UpdateAMLAlgoParam(ByVal v_DT As dsCALSAVOCompliance.AML_AlgoParamDataTable)
            Dim inValue As UpdateAMLAlgoParamRequest = New UpdateAMLAlgoParamRequest()
            inValue.v_DT = v_DT
            CType(Me,ISDFComplianceService).UpdateAMLAlgoParam(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the breach-work lookup keyed by ID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetAMLBreachWorkByID(ByVal request As GetAMLBreachWorkByIDRequest) As GetAMLBreachWorkByIDResponse Implements ISDFComplianceService.GetAMLBreachWorkByID
            Return MyBase.Channel.GetAMLBreachWorkByID(request)
        End Function
        
        ''' <summary>
        ''' Returns AML_BreachWorkDataTable, the type UpdateAMLBreachWork takes.
        ''' </summary>
        Public Function GetAMLBreachWorkByID(ByVal v_sID As String) As dsCALSAVOCompliance.AML_BreachWorkDataTable
            Dim inValue As GetAMLBreachWorkByIDRequest = New GetAMLBreachWorkByIDRequest()
            inValue.v_sID = v_sID
            Dim retVal As GetAMLBreachWorkByIDResponse = CType(Me,ISDFComplianceService).GetAMLBreachWorkByID(inValue)
            Return retVal.GetAMLBreachWorkByIDResult
        End Function
        
        ''' <summary>
        ''' Forwards the breach-work lookup keyed by serial code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetAMLBreachWorkByBreachSerialCode(ByVal request As GetAMLBreachWorkByBreachSerialCodeRequest) As GetAMLBreachWorkByBreachSerialCodeResponse Implements ISDFComplianceService.GetAMLBreachWorkByBreachSerialCode
            Return MyBase.Channel.GetAMLBreachWorkByBreachSerialCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the same breach-work table type as the ID lookup.
        ''' </summary>
        Public Function GetAMLBreachWorkByBreachSerialCode(ByVal v_sBreachSerialCode As String) As dsCALSAVOCompliance.AML_BreachWorkDataTable
            Dim inValue As GetAMLBreachWorkByBreachSerialCodeRequest = New GetAMLBreachWorkByBreachSerialCodeRequest()
            inValue.v_sBreachSerialCode = v_sBreachSerialCode
            Dim retVal As GetAMLBreachWorkByBreachSerialCodeResponse = CType(Me,ISDFComplianceService).GetAMLBreachWorkByBreachSerialCode(inValue)
            Return retVal.GetAMLBreachWorkByBreachSerialCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the breach-work lookup keyed by product group.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetAMLBreachWorkByProductGroup(ByVal request As GetAMLBreachWorkByProductGroupRequest) As GetAMLBreachWorkByProductGroupResponse Implements ISDFComplianceService.GetAMLBreachWorkByProductGroup
            Return MyBase.Channel.GetAMLBreachWorkByProductGroup(request)
        End Function
        
        ''' <summary>
        ''' The product group is copied into the request unchanged.
        ''' </summary>
        Public Function GetAMLBreachWorkByProductGroup(ByVal v_sProductGroup As String) As dsCALSAVOCompliance.AML_BreachWorkDataTable
            Dim inValue As GetAMLBreachWorkByProductGroupRequest = New GetAMLBreachWorkByProductGroupRequest()
            inValue.v_sProductGroup = v_sProductGroup
            Dim retVal As GetAMLBreachWorkByProductGroupResponse = CType(Me,ISDFComplianceService).GetAMLBreachWorkByProductGroup(inValue)
            Return retVal.GetAMLBreachWorkByProductGroupResult
        End Function
        
        ''' <summary>
        ''' Same-named overload pair for the breach-work lookup by product group and breach code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAMLBreachWorkByProductGroupAndBreachCode(ByVal request As GetAMLBreachWorkByProductGroupAndBreachCodeRequest) As GetAMLBreachWorkByProductGroupAndBreachCodeResponse Implements ISDFComplianceService.GetAMLBreachWorkByProductGroupAndBreachCode
            Return MyBase.Channel.GetAMLBreachWorkByProductGroupAndBreachCode(request)
        End Function
        
        ''' <summary>
        ''' Product group comes first and breach code second.
        ''' </summary>
        Public Function GetAMLBreachWorkByProductGroupAndBreachCode(ByVal v_sProductGroup As String, ByVal v_sBreachCode As String) As dsCALSAVOCompliance.AML_BreachWorkDataTable
            Dim inValue As GetAMLBreachWorkByProductGroupAndBreachCodeRequest = New GetAMLBreachWorkByProductGroupAndBreachCodeRequest()
            inValue.v_sProductGroup = v_sProductGroup
            inValue.v_sBreachCode = v_sBreachCode
            Dim retVal As GetAMLBreachWorkByProductGroupAndBreachCodeResponse = CType(Me,ISDFComplianceService).GetAMLBreachWorkByProductGroupAndBreachCode(inValue)
            Return retVal.GetAMLBreachWorkByProductGroupAndBreachCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the breach-work update message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_UpdateAMLBreachWork(ByVal request As UpdateAMLBreachWorkRequest) As UpdateAMLBreachWorkResponse Implements ISDFComplianceService.UpdateAMLBreachWork
            Return MyBase.Channel.UpdateAMLBreachWork(request)
        End Function
        
        ''' <summary>
        ''' Accepts the table from any of the four breach-work lookups.
        ''' </summary>
        Public Sub UpdateAMLBreachWork(ByVal v_DT As dsCALSAVOCompliance.AML_BreachWorkDataTable)
            Dim inValue As UpdateAMLBreachWorkRequest = New UpdateAMLBreachWorkRequest()
            inValue.v_DT = v_DT
            CType(Me,ISDFComplianceService).UpdateAMLBreachWork(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the breach-action lookup keyed by ID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCompliance_ISDFComplianceService_GetAMLBreachActionByID(ByVal request As GetAMLBreachActionByIDRequest) As GetAMLBreachActionByIDResponse Implements ISDFComplianceService.GetAMLBreachActionByID
            Return MyBase.Channel.GetAMLBreachActionByID(request)
        End Function
        
        ''' <summary>
        ''' Returns AML_BreachActionDataTable, the same type as the other breach-action lookups, so
        ''' UpdateAMLBreachAction accepts it.
        ''' </summary>
        Public Function GetAMLBreachActionByID(ByVal v_sID As String) As dsCALSAVOCompliance.AML_BreachActionDataTable
            Dim inValue As GetAMLBreachActionByIDRequest = New GetAMLBreachActionByIDRequest()
            inValue.v_sID = v_sID
            Dim retVal As GetAMLBreachActionByIDResponse = CType(Me,ISDFComplianceService).GetAMLBreachActionByID(inValue)
            Return retVal.GetAMLBreachActionByIDResult
        End Function
    End Class
End Namespace
