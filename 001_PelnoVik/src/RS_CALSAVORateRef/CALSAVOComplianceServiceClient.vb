' Gives callers typed access to a remote service that reads and saves rows of many DataTable types
' and returns a few Boolean and Double results. Operations form families that share one table
' type. One or more filtered reads return that type, and one Update sub accepts it, so a caller
' can read rows, edit them in place and pass the same table to the matching update. Tables from
' dsCALSAVOCompliance and DsProRskMo are separate families, and each update's parameter type
' admits only its own table. The class declares no fields, so all state lives in ClientBase, and
' each wrapper makes exactly one service call on the instance's shared channel. Endpoint, binding
' and credential settings must be in place before the first operation call, because that call
' opens the channel.
Namespace RS_CALSAVORateRef
    
    ''' <summary>
    ''' CALSAVOComplianceServiceClient is the client for ISDFComplianceService. Every operation appears
    ''' twice. One member takes and returns the message objects and is bound to the contract by its
    ''' Implements clause. The other is a public wrapper: it copies plain arguments into a new
    ''' request, calls the first member through the interface, and returns the single result field.
    ''' Because the class inherits ClientBase, one instance holds one channel. After a communication
    ''' failure that channel is Faulted, every later call on the same instance throws, and only
    ''' Abort followed by a new instance recovers. Close on a Faulted instance also throws, and
    ''' Dispose calls Close. A Using block around this class can therefore replace the first
    ''' exception with a second one thrown on exit.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CALSAVOComplianceServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CALSAVORateRef.ISDFComplianceService)
        Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService
        
        ''' <summary>
        ''' Reads the one client endpoint in application configuration whose contract is
        ''' ISDFComplianceService. ClientBase throws InvalidOperationException during construction
        ''' when configuration holds none, or more than one, such endpoint; in that case the caller
        ''' must name one through the next overload. Because the class is marked
        ''' DebuggerStepThrough, the debugger steps over this and every other member here rather
        ''' than into it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName must equal the name attribute of a client endpoint element for
        ''' this contract. An unmatched name throws during construction, so a misspelt name fails
        ''' here and not at the first operation call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The string replaces only the address of the named endpoint, while binding and behaviors
        ''' still come from configuration. The string is parsed as a URI, so a relative or malformed
        ''' value throws UriFormatException before any channel exists.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Takes a ready EndpointAddress, which can carry an endpoint identity and address headers
        ''' that a plain string cannot express. The named configuration still supplies the binding.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads nothing from configuration. The binding object is the only source of quotas,
        ''' timeouts and security, so set those on it before passing it in, because the factory
        ''' builds its channel stack from the binding when it opens.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message-form member: its Implements clause ties it to the contract operation of the same
        ''' name, and overload resolution tells it apart from the parameterless wrapper below by its
        ''' single request argument. EditorBrowsable Advanced lets editors that honor the attribute
        ''' hide it from completion lists; it stays public and callable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_FundGrpCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpCalsavoResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_FundGrpCalsavo
            ' MyBase.Channel is the contract proxy that ClientBase holds for this instance. The
            ' first operation call through any member opens it, so endpoint, behavior and
            ' credential changes have to be made before this line first runs.
            Return MyBase.Channel.Get_Limit_FundGrpCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Whole-table read. A call written with no arguments binds to this overload and not to the
        ''' message-form member above.
        ''' </summary>
        Public Function Get_Limit_FundGrpCalsavo() As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_FundGrpCalsavoDataTable
            ' A fresh request object is built on every call, so repeated calls share no request
            ' state through this method.
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpCalsavoRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpCalsavoRequest()
            ' The cast to the interface sends the call to whichever member implements
            ' Get_Limit_FundGrpCalsavo. The path to the channel therefore stays the same if that
            ' member is renamed, as long as its Implements clause stays.
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpCalsavoResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_FundGrpCalsavo(inValue)
            ' This line runs only after a completed reply; any exception from the call above has
            ' already left the method, so no partial table is returned.
            Return retVal.Get_Limit_FundGrpCalsavoResult
        End Function
        
        ''' <summary>
        ''' The Implements clause, not the name, binds this member to
        ''' Get_Limit_FundGrpCalsavoByFundGrpCode on the contract. Renaming the member does no harm as
        ''' long as the clause stays. Removing the clause leaves the interface member unimplemented
        ''' and the class stops compiling. Callers reach it through the prefixed name or through a
        ''' cast to ISDFComplianceService.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_Get_Limit_FundGrpCalsavoByFundGrpCode(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpCalsavoByFundGrpCodeRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpCalsavoByFundGrpCodeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_FundGrpCalsavoByFundGrpCode
            ' Forwards the request object unchanged. The wrapper below reaches this member only
            ' through the interface cast, because the name it uses for itself is the shorter
            ' contract name with a String parameter.
            Return MyBase.Channel.Get_Limit_FundGrpCalsavoByFundGrpCode(request)
        End Function
        
        ''' <summary>
        ''' Sends v_sFundGrpCode exactly as passed; this method does no trimming or case change. The
        ''' result has the same table type as the whole-table read above, so rows from either read
        ''' can go to Update_Limit_FundGrpCalsavo.
        ''' </summary>
        Public Function Get_Limit_FundGrpCalsavoByFundGrpCode(ByVal v_sFundGrpCode As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_FundGrpCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpCalsavoByFundGrpCodeRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpCalsavoByFundGrpCodeRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            ' Calling Get_Limit_FundGrpCalsavoByFundGrpCode by name with a request object would
            ' not compile, since the only public member of that name takes a String. The cast to
            ' the interface is how the wrapper reaches the prefixed member above.
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpCalsavoByFundGrpCodeResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_FundGrpCalsavoByFundGrpCode(inValue)
            Return retVal.Get_Limit_FundGrpCalsavoByFundGrpCodeResult
        End Function
        
        ''' <summary>
        ''' The wrapper below is a Sub, but the contract operation still returns an
        ''' Update_Limit_FundGrpCalsavoResponse. The wrapper discards it, so the caller sees only two
        ''' outcomes: the call completes, or it throws.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_Update_Limit_FundGrpCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_Limit_FundGrpCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.Update_Limit_FundGrpCalsavoResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Update_Limit_FundGrpCalsavo
            ' The message-form update returns an Update_Limit_FundGrpCalsavoResponse, so a caller
            ' that needs the raw reply object can call this member, or cast to the interface,
            ' instead of using the Sub.
            Return MyBase.Channel.Update_Limit_FundGrpCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Nothing here calls AcceptChanges on DT, so after the call returns its rows keep their
        ''' Added, Modified or Deleted RowState. Passing the same table again puts the same pending
        ''' rows into a second request.
        ''' </summary>
        Public Sub Update_Limit_FundGrpCalsavo(ByVal DT As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_FundGrpCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Update_Limit_FundGrpCalsavoRequest = New PelnoVik.RS_CALSAVORateRef.Update_Limit_FundGrpCalsavoRequest()
            inValue.DT = DT
            ' The interface call's result is not assigned. The Sub returns once the reply has
            ' arrived and reports failure only by letting the exception through.
            CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Update_Limit_FundGrpCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Unprefixed message-form member. Like Get_Limit_FundGrpCalsavo, it shares its name with
        ''' its wrapper and is told apart by its request parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_FundGrpAssignCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpAssignCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpAssignCalsavoResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_FundGrpAssignCalsavo
            Return MyBase.Channel.Get_Limit_FundGrpAssignCalsavo(request)
        End Function
        
        ''' <summary>
        ''' A whole-table read with an empty request, subject to the same reply size cap as
        ''' Get_Limit_FundGrpCalsavo.
        ''' </summary>
        Public Function Get_Limit_FundGrpAssignCalsavo() As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_FundGrpAssignCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpAssignCalsavoRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpAssignCalsavoRequest()
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpAssignCalsavoResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_FundGrpAssignCalsavo(inValue)
            ' The returned table has the same type as both filtered assignment reads, so rows from
            ' any of the three can be combined with DataTable.Merge into one table before a single
            ' save.
            Return retVal.Get_Limit_FundGrpAssignCalsavoResult
        End Function
        
        ''' <summary>
        ''' Receives the request that carries v_sFundGrpCode and returns the response whose
        ''' Get_Limit_FundGrpAssignCalsavoByFundGrpCodeResult field the wrapper reads.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_Get_Limit_FundGrpAssignCalsavoByFundGrpCode(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpAssignCalsavoByFundGrpCodeRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpAssignCalsavoByFundGrpCodeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_FundGrpAssignCalsavoByFundGrpCode
            Return MyBase.Channel.Get_Limit_FundGrpAssignCalsavoByFundGrpCode(request)
        End Function
        
        ''' <summary>
        ''' Returns _Limit_FundGrpAssignCalsavoDataTable, as does the fund-code variant below. Both feed
        ''' Update_Limit_FundGrpAssignCalsavo.
        ''' </summary>
        Public Function Get_Limit_FundGrpAssignCalsavoByFundGrpCode(ByVal v_sFundGrpCode As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_FundGrpAssignCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpAssignCalsavoByFundGrpCodeRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpAssignCalsavoByFundGrpCodeRequest()
            ' The assignment table can be filtered here by fund-group code or, in the next
            ' operation, by fund code. The two use different request fields, v_sFundGrpCode and
            ' v_sFundCode, so a fund code passed to this method is sent under the group field.
            inValue.v_sFundGrpCode = v_sFundGrpCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpAssignCalsavoByFundGrpCodeResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_FundGrpAssignCalsavoByFundGrpCode(inValue)
            Return retVal.Get_Limit_FundGrpAssignCalsavoByFundGrpCodeResult
        End Function
        
        ''' <summary>
        ''' Message-form member for the fund-code filter. Its request type differs from the
        ''' fund-group request type, so neither operation accepts the other's request object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_Get_Limit_FundGrpAssignCalsavoByFundCode(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpAssignCalsavoByFundCodeRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpAssignCalsavoByFundCodeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_FundGrpAssignCalsavoByFundCode
            Return MyBase.Channel.Get_Limit_FundGrpAssignCalsavoByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Filters by fund code, not fund-group code. Both methods take one String, so the compiler
        ''' cannot catch a call to the wrong one; the value simply goes out under the other request
        ''' field.
        ''' </summary>
        Public Function Get_Limit_FundGrpAssignCalsavoByFundCode(ByVal v_sFundCode As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_FundGrpAssignCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpAssignCalsavoByFundCodeRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpAssignCalsavoByFundCodeRequest()
            ' The request field takes its name from the parameter, v_sFundCode; renaming the
            ' parameter here does not touch the request type's member.
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpAssignCalsavoByFundCodeResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_FundGrpAssignCalsavoByFundCode(inValue)
            Return retVal.Get_Limit_FundGrpAssignCalsavoByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Implements Update_Limit_FundGrpAssignCalsavo and hands the response object back to
        ''' interface callers; the Sub below keeps only the fact that the call completed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_Update_Limit_FundGrpAssignCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_Limit_FundGrpAssignCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.Update_Limit_FundGrpAssignCalsavoResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Update_Limit_FundGrpAssignCalsavo
            Return MyBase.Channel.Update_Limit_FundGrpAssignCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Accepts the type that each assignment read in this class returns. Rows removed with
        ''' Delete stay in the table with RowState Deleted until AcceptChanges runs, and this Sub
        ''' does not call it, so deleted rows are still part of the table that goes into the
        ''' request.
        ''' </summary>
        Public Sub Update_Limit_FundGrpAssignCalsavo(ByVal DT As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_FundGrpAssignCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Update_Limit_FundGrpAssignCalsavoRequest = New PelnoVik.RS_CALSAVORateRef.Update_Limit_FundGrpAssignCalsavoRequest()
            inValue.DT = DT
            CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Update_Limit_FundGrpAssignCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-form member for the limit-type filter over the fund-group limit-type table; a
        ''' caller holding a prepared request can use it directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_GetFundGrpLimitTypeByLimitType(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFundGrpLimitTypeByLimitTypeRequest) As PelnoVik.RS_CALSAVORateRef.GetFundGrpLimitTypeByLimitTypeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.GetFundGrpLimitTypeByLimitType
            Return MyBase.Channel.GetFundGrpLimitTypeByLimitType(request)
        End Function
        
        ''' <summary>
        ''' Sends one string in v_strLimitType. The returned _Limit_FundGrpLimitTypeDataTable is the
        ''' type Update_Limit_FundGrpLimitType takes, and the two fund-group-code reads below return
        ''' the same type.
        ''' </summary>
        Public Function GetFundGrpLimitTypeByLimitType(ByVal v_strLimitType As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_FundGrpLimitTypeDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetFundGrpLimitTypeByLimitTypeRequest = New PelnoVik.RS_CALSAVORateRef.GetFundGrpLimitTypeByLimitTypeRequest()
            inValue.v_strLimitType = v_strLimitType
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetFundGrpLimitTypeByLimitTypeResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).GetFundGrpLimitTypeByLimitType(inValue)
            Return retVal.GetFundGrpLimitTypeByLimitTypeResult
        End Function
        
        ''' <summary>
        ''' Implements Update_Limit_FundGrpLimitType and returns the response that the Sub below
        ''' drops.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_Update_Limit_FundGrpLimitType(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_Limit_FundGrpLimitTypeRequest) As PelnoVik.RS_CALSAVORateRef.Update_Limit_FundGrpLimitTypeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Update_Limit_FundGrpLimitType
            Return MyBase.Channel.Update_Limit_FundGrpLimitType(request)
        End Function
        
        ''' <summary>
        ''' Takes _Limit_FundGrpLimitTypeDataTable and nothing else. A _Limit_FundLimitTypeDataTable
        ''' from the fund reads further down is a different type and will not convert to this one,
        ''' even though the two names differ by a single word.
        ''' </summary>
        Public Sub Update_Limit_FundGrpLimitType(ByVal DT As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_FundGrpLimitTypeDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Update_Limit_FundGrpLimitTypeRequest = New PelnoVik.RS_CALSAVORateRef.Update_Limit_FundGrpLimitTypeRequest()
            inValue.DT = DT
            CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Update_Limit_FundGrpLimitType(inValue)
        End Sub
        
        ''' <summary>
        ''' Bound to GetFundGrpLimitTypeByFundGrpCode by Implements; its request carries
        ''' v_strFundGrpCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_GetFundGrpLimitTypeByFundGrpCode(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFundGrpLimitTypeByFundGrpCodeRequest) As PelnoVik.RS_CALSAVORateRef.GetFundGrpLimitTypeByFundGrpCodeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.GetFundGrpLimitTypeByFundGrpCode
            Return MyBase.Channel.GetFundGrpLimitTypeByFundGrpCode(request)
        End Function
        
        ''' <summary>
        ''' Sends v_strFundGrpCode alone. To narrow the result by limit type as well,
        ''' GetFundGrpLimitTypeByFundGrpCode_LimitType sends both values in a single call.
        ''' </summary>
        Public Function GetFundGrpLimitTypeByFundGrpCode(ByVal v_strFundGrpCode As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_FundGrpLimitTypeDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetFundGrpLimitTypeByFundGrpCodeRequest = New PelnoVik.RS_CALSAVORateRef.GetFundGrpLimitTypeByFundGrpCodeRequest()
            inValue.v_strFundGrpCode = v_strFundGrpCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetFundGrpLimitTypeByFundGrpCodeResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).GetFundGrpLimitTypeByFundGrpCode(inValue)
            Return retVal.GetFundGrpLimitTypeByFundGrpCodeResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-form member. The wrapper below shares its name and differs by taking
        ''' two strings instead of one request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFundGrpLimitTypeByFundGrpCode_LimitType(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFundGrpLimitTypeByFundGrpCode_LimitTypeRequest) As PelnoVik.RS_CALSAVORateRef.GetFundGrpLimitTypeByFundGrpCode_LimitTypeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.GetFundGrpLimitTypeByFundGrpCode_LimitType
            Return MyBase.Channel.GetFundGrpLimitTypeByFundGrpCode_LimitType(request)
        End Function
        
        ''' <summary>
        ''' Takes fund-group code first and limit type second. A call with "G1" and "L1" sets
        ''' v_strFundGrpCode to "G1" and v_strLimitType to "L1". Reversed arguments still compile
        ''' and send "L1" as the group code; named arguments such as v_strFundGrpCode:= rule that
        ''' out.
        ''' </summary>
        Public Function GetFundGrpLimitTypeByFundGrpCode_LimitType(ByVal v_strFundGrpCode As String, ByVal v_strLimitType As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_FundGrpLimitTypeDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetFundGrpLimitTypeByFundGrpCode_LimitTypeRequest = New PelnoVik.RS_CALSAVORateRef.GetFundGrpLimitTypeByFundGrpCode_LimitTypeRequest()
            ' The two assignments write separate fields before the single call, so their order has
            ' no effect on what is sent.
            inValue.v_strFundGrpCode = v_strFundGrpCode
            inValue.v_strLimitType = v_strLimitType
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetFundGrpLimitTypeByFundGrpCode_LimitTypeResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).GetFundGrpLimitTypeByFundGrpCode_LimitType(inValue)
            Return retVal.GetFundGrpLimitTypeByFundGrpCode_LimitTypeResult
        End Function
        
        ''' <summary>
        ''' Message-form member for the limit-type filter over the fund limit-type table, bound by
        ''' its Implements clause.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_GetFundLimitTypeByLimitType(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFundLimitTypeByLimitTypeRequest) As PelnoVik.RS_CALSAVORateRef.GetFundLimitTypeByLimitTypeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.GetFundLimitTypeByLimitType
            Return MyBase.Channel.GetFundLimitTypeByLimitType(request)
        End Function
        
        ''' <summary>
        ''' Same shape as GetFundGrpLimitTypeByLimitType, but the result is
        ''' _Limit_FundLimitTypeDataTable. The fund and fund-group limit-type tables are separate
        ''' types served by separate operations.
        ''' </summary>
        Public Function GetFundLimitTypeByLimitType(ByVal v_strLimitType As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_FundLimitTypeDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetFundLimitTypeByLimitTypeRequest = New PelnoVik.RS_CALSAVORateRef.GetFundLimitTypeByLimitTypeRequest()
            inValue.v_strLimitType = v_strLimitType
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetFundLimitTypeByLimitTypeResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).GetFundLimitTypeByLimitType(inValue)
            Return retVal.GetFundLimitTypeByLimitTypeResult
        End Function
        
        ''' <summary>
        ''' Implements Update_Limit_FundLimitType; the response it returns reaches only callers that
        ''' use this member or the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_Update_Limit_FundLimitType(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_Limit_FundLimitTypeRequest) As PelnoVik.RS_CALSAVORateRef.Update_Limit_FundLimitTypeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Update_Limit_FundLimitType
            Return MyBase.Channel.Update_Limit_FundLimitType(request)
        End Function
        
        ''' <summary>
        ''' Pairs with the three fund limit-type reads, which all return the type this Sub takes, so
        ''' their rows can be edited and saved here as they are.
        ''' </summary>
        Public Sub Update_Limit_FundLimitType(ByVal DT As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_FundLimitTypeDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Update_Limit_FundLimitTypeRequest = New PelnoVik.RS_CALSAVORateRef.Update_Limit_FundLimitTypeRequest()
            inValue.DT = DT
            CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Update_Limit_FundLimitType(inValue)
        End Sub
        
        ''' <summary>
        ''' Bound to GetFundLimitTypeByFundCode; its request carries v_strFundCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_GetFundLimitTypeByFundCode(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFundLimitTypeByFundCodeRequest) As PelnoVik.RS_CALSAVORateRef.GetFundLimitTypeByFundCodeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.GetFundLimitTypeByFundCode
            Return MyBase.Channel.GetFundLimitTypeByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Sends v_strFundCode alone and returns the table type Update_Limit_FundLimitType accepts.
        ''' </summary>
        Public Function GetFundLimitTypeByFundCode(ByVal v_strFundCode As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_FundLimitTypeDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetFundLimitTypeByFundCodeRequest = New PelnoVik.RS_CALSAVORateRef.GetFundLimitTypeByFundCodeRequest()
            inValue.v_strFundCode = v_strFundCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetFundLimitTypeByFundCodeResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).GetFundLimitTypeByFundCode(inValue)
            Return retVal.GetFundLimitTypeByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-form member; the two-string wrapper below shares its name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFundLimitTypeByFundCode_LimitType(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFundLimitTypeByFundCode_LimitTypeRequest) As PelnoVik.RS_CALSAVORateRef.GetFundLimitTypeByFundCode_LimitTypeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.GetFundLimitTypeByFundCode_LimitType
            Return MyBase.Channel.GetFundLimitTypeByFundCode_LimitType(request)
        End Function
        
        ''' <summary>
        ''' Takes fund code first and limit type second, set into v_strFundCode and v_strLimitType
        ''' in that order. Both are String, so the compiler does not catch reversed arguments.
        ''' </summary>
        Public Function GetFundLimitTypeByFundCode_LimitType(ByVal v_strFundCode As String, ByVal v_strLimitType As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_FundLimitTypeDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetFundLimitTypeByFundCode_LimitTypeRequest = New PelnoVik.RS_CALSAVORateRef.GetFundLimitTypeByFundCode_LimitTypeRequest()
            inValue.v_strFundCode = v_strFundCode
            inValue.v_strLimitType = v_strLimitType
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetFundLimitTypeByFundCode_LimitTypeResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).GetFundLimitTypeByFundCode_LimitType(inValue)
            Return retVal.GetFundLimitTypeByFundCode_LimitTypeResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-form member for the two-filter stock attribute read, told apart from
        ''' the wrapper by its request parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetStockAttributeByLTAttribute(ByVal request As PelnoVik.RS_CALSAVORateRef.GetStockAttributeByLTAttributeRequest) As PelnoVik.RS_CALSAVORateRef.GetStockAttributeByLTAttributeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.GetStockAttributeByLTAttribute
            Return MyBase.Channel.GetStockAttributeByLTAttribute(request)
        End Function
        
        ''' <summary>
        ''' Takes limit type first and attribute second, the same order the request fields are set
        ''' in; both are String, so a reversed call still compiles. The result type
        ''' _Limit_StockAttributeDataTable is the one Update_Limit_StockAttribute accepts.
        ''' </summary>
        Public Function GetStockAttributeByLTAttribute(ByVal v_strLimitType As String, ByVal v_strAttribute As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_StockAttributeDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetStockAttributeByLTAttributeRequest = New PelnoVik.RS_CALSAVORateRef.GetStockAttributeByLTAttributeRequest()
            inValue.v_strLimitType = v_strLimitType
            inValue.v_strAttribute = v_strAttribute
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetStockAttributeByLTAttributeResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).GetStockAttributeByLTAttribute(inValue)
            Return retVal.GetStockAttributeByLTAttributeResult
        End Function
        
        ''' <summary>
        ''' Bound to GetStockAttributeByStockCode by Implements; its request carries v_strStockCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_GetStockAttributeByStockCode(ByVal request As PelnoVik.RS_CALSAVORateRef.GetStockAttributeByStockCodeRequest) As PelnoVik.RS_CALSAVORateRef.GetStockAttributeByStockCodeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.GetStockAttributeByStockCode
            Return MyBase.Channel.GetStockAttributeByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Sends one stock code and returns _Limit_StockAttributeDataTable, the type the other
        ''' two-filter and three-filter stock attribute reads return as well.
        ''' </summary>
        Public Function GetStockAttributeByStockCode(ByVal v_strStockCode As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_StockAttributeDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetStockAttributeByStockCodeRequest = New PelnoVik.RS_CALSAVORateRef.GetStockAttributeByStockCodeRequest()
            inValue.v_strStockCode = v_strStockCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetStockAttributeByStockCodeResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).GetStockAttributeByStockCode(inValue)
            Return retVal.GetStockAttributeByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Implements Update_Limit_StockAttribute and returns its response to interface callers
        ''' only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_Update_Limit_StockAttribute(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_Limit_StockAttributeRequest) As PelnoVik.RS_CALSAVORateRef.Update_Limit_StockAttributeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Update_Limit_StockAttribute
            Return MyBase.Channel.Update_Limit_StockAttribute(request)
        End Function
        
        ''' <summary>
        ''' Accepts _Limit_StockAttributeDataTable. Rows from
        ''' GetStockAttributeByLTAttributeStockName have a different table type and cannot be passed
        ''' here.
        ''' </summary>
        Public Sub Update_Limit_StockAttribute(ByVal DT As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_StockAttributeDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Update_Limit_StockAttributeRequest = New PelnoVik.RS_CALSAVORateRef.Update_Limit_StockAttributeRequest()
            inValue.DT = DT
            CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Update_Limit_StockAttribute(inValue)
        End Sub
        
        ''' <summary>
        ''' Unprefixed message-form member; the three-string wrapper below shares its name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetStockAttributeByStockCode_LimitType_Attribute(ByVal request As PelnoVik.RS_CALSAVORateRef.GetStockAttributeByStockCode_LimitType_AttributeRequest) As PelnoVik.RS_CALSAVORateRef.GetStockAttributeByStockCode_LimitType_AttributeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.GetStockAttributeByStockCode_LimitType_Attribute
            Return MyBase.Channel.GetStockAttributeByStockCode_LimitType_Attribute(request)
        End Function
        
        ''' <summary>
        ''' Uses the v_s field prefix where the other stock attribute reads use v_str. A call with
        ''' "S", "L" and "A" fills v_sStockCode, v_sLimitType and v_sAttribute in that order, and
        ''' all three being String means the compiler accepts any order.
        ''' </summary>
        Public Function GetStockAttributeByStockCode_LimitType_Attribute(ByVal v_sStockCode As String, ByVal v_sLimitType As String, ByVal v_sAttribute As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_StockAttributeDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetStockAttributeByStockCode_LimitType_AttributeRequest = New PelnoVik.RS_CALSAVORateRef.GetStockAttributeByStockCode_LimitType_AttributeRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sLimitType = v_sLimitType
            inValue.v_sAttribute = v_sAttribute
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetStockAttributeByStockCode_LimitType_AttributeResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).GetStockAttributeByStockCode_LimitType_Attribute(inValue)
            Return retVal.GetStockAttributeByStockCode_LimitType_AttributeResult
        End Function
        
        ''' <summary>
        ''' Message-form member for the read that returns the stock-name variant of the attribute
        ''' table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetStockAttributeByLTAttributeStockName(ByVal request As PelnoVik.RS_CALSAVORateRef.GetStockAttributeByLTAttributeStockNameRequest) As PelnoVik.RS_CALSAVORateRef.GetStockAttributeByLTAttributeStockNameResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.GetStockAttributeByLTAttributeStockName
            Return MyBase.Channel.GetStockAttributeByLTAttributeStockName(request)
        End Function
        
        ''' <summary>
        ''' Takes the same two filters as GetStockAttributeByLTAttribute but returns
        ''' _Limit_StockAttribute_StockNameDataTable, which no update in this class accepts. To get
        ''' rows that Update_Limit_StockAttribute can save, call GetStockAttributeByLTAttribute with
        ''' the same two arguments.
        ''' </summary>
        Public Function GetStockAttributeByLTAttributeStockName(ByVal v_strLimitType As String, ByVal v_strAttribute As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_StockAttribute_StockNameDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetStockAttributeByLTAttributeStockNameRequest = New PelnoVik.RS_CALSAVORateRef.GetStockAttributeByLTAttributeStockNameRequest()
            inValue.v_strLimitType = v_strLimitType
            inValue.v_strAttribute = v_strAttribute
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetStockAttributeByLTAttributeStockNameResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).GetStockAttributeByLTAttributeStockName(inValue)
            Return retVal.GetStockAttributeByLTAttributeStockNameResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-form member for the fund veto read; overload resolution separates it
        ''' from the wrapper by its request argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetVetoFundbyCriteria(ByVal request As PelnoVik.RS_CALSAVORateRef.GetVetoFundbyCriteriaRequest) As PelnoVik.RS_CALSAVORateRef.GetVetoFundbyCriteriaResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.GetVetoFundbyCriteria
            Return MyBase.Channel.GetVetoFundbyCriteria(request)
        End Function
        
        ''' <summary>
        ''' Sends a key and a value as two strings, set into v_sKey and v_sValue in argument order.
        ''' The result is _VetoFundDataTable, the type UpdateFundVeto takes.
        ''' </summary>
        Public Function GetVetoFundbyCriteria(ByVal v_sKey As String, ByVal v_sValue As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._VetoFundDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetVetoFundbyCriteriaRequest = New PelnoVik.RS_CALSAVORateRef.GetVetoFundbyCriteriaRequest()
            inValue.v_sKey = v_sKey
            inValue.v_sValue = v_sValue
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetVetoFundbyCriteriaResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).GetVetoFundbyCriteria(inValue)
            Return retVal.GetVetoFundbyCriteriaResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-form member for the stock veto read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetVetoStockbyCriteria(ByVal request As PelnoVik.RS_CALSAVORateRef.GetVetoStockbyCriteriaRequest) As PelnoVik.RS_CALSAVORateRef.GetVetoStockbyCriteriaResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.GetVetoStockbyCriteria
            Return MyBase.Channel.GetVetoStockbyCriteria(request)
        End Function
        
        ''' <summary>
        ''' Same key-and-value shape as GetVetoFundbyCriteria, but the result is
        ''' _VetoStockDataTable, which goes to UpdateStockVeto and not to UpdateFundVeto.
        ''' </summary>
        Public Function GetVetoStockbyCriteria(ByVal v_sKey As String, ByVal v_sValue As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._VetoStockDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetVetoStockbyCriteriaRequest = New PelnoVik.RS_CALSAVORateRef.GetVetoStockbyCriteriaRequest()
            inValue.v_sKey = v_sKey
            inValue.v_sValue = v_sValue
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetVetoStockbyCriteriaResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).GetVetoStockbyCriteria(inValue)
            Return retVal.GetVetoStockbyCriteriaResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-form member for the three-string veto read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetVetoByCriteria(ByVal request As PelnoVik.RS_CALSAVORateRef.GetVetoByCriteriaRequest) As PelnoVik.RS_CALSAVORateRef.GetVetoByCriteriaResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.GetVetoByCriteria
            Return MyBase.Channel.GetVetoByCriteria(request)
        End Function
        
        ''' <summary>
        ''' Adds v_sSign between key and value. A call with a, b and c sets v_sKey to a, v_sSign to
        ''' b and v_sValue to c. The result is _VetoDataTable, which no member of this class
        ''' accepts, so these rows cannot be saved through this client.
        ''' </summary>
        Public Function GetVetoByCriteria(ByVal v_sKey As String, ByVal v_sSign As String, ByVal v_sValue As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._VetoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetVetoByCriteriaRequest = New PelnoVik.RS_CALSAVORateRef.GetVetoByCriteriaRequest()
            inValue.v_sKey = v_sKey
            inValue.v_sSign = v_sSign
            inValue.v_sValue = v_sValue
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetVetoByCriteriaResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).GetVetoByCriteria(inValue)
            Return retVal.GetVetoByCriteriaResult
        End Function
        
        ''' <summary>
        ''' Implements UpdateFundVeto and returns its response object to interface callers.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_UpdateFundVeto(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateFundVetoRequest) As PelnoVik.RS_CALSAVORateRef.UpdateFundVetoResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.UpdateFundVeto
            Return MyBase.Channel.UpdateFundVeto(request)
        End Function
        
        ''' <summary>
        ''' Takes the fund veto table under the name v_DTFundVeto, which is also the request field's
        ''' name; rows from GetVetoFundbyCriteria fit here unchanged.
        ''' </summary>
        Public Sub UpdateFundVeto(ByVal v_DTFundVeto As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._VetoFundDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateFundVetoRequest = New PelnoVik.RS_CALSAVORateRef.UpdateFundVetoRequest()
            inValue.v_DTFundVeto = v_DTFundVeto
            CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).UpdateFundVeto(inValue)
        End Sub
        
        ''' <summary>
        ''' Implements UpdateStockVeto; the Sub below does not keep the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_UpdateStockVeto(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateStockVetoRequest) As PelnoVik.RS_CALSAVORateRef.UpdateStockVetoResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.UpdateStockVeto
            Return MyBase.Channel.UpdateStockVeto(request)
        End Function
        
        ''' <summary>
        ''' Accepts _VetoStockDataTable, the type returned by both GetVetoStockbyCriteria and
        ''' GetVetoStockByStockCode, so rows from either read can be saved here.
        ''' </summary>
        Public Sub UpdateStockVeto(ByVal v_DTStockVeto As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._VetoStockDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateStockVetoRequest = New PelnoVik.RS_CALSAVORateRef.UpdateStockVetoRequest()
            inValue.v_DTStockVeto = v_DTStockVeto
            CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).UpdateStockVeto(inValue)
        End Sub
        
        ''' <summary>
        ''' Bound to GetVetoStockByStockCode; its request carries v_strStockCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_GetVetoStockByStockCode(ByVal request As PelnoVik.RS_CALSAVORateRef.GetVetoStockByStockCodeRequest) As PelnoVik.RS_CALSAVORateRef.GetVetoStockByStockCodeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.GetVetoStockByStockCode
            Return MyBase.Channel.GetVetoStockByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Sends one stock code and returns _VetoStockDataTable, the same type the key-and-value
        ''' stock veto read returns.
        ''' </summary>
        Public Function GetVetoStockByStockCode(ByVal v_strStockCode As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._VetoStockDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetVetoStockByStockCodeRequest = New PelnoVik.RS_CALSAVORateRef.GetVetoStockByStockCodeRequest()
            inValue.v_strStockCode = v_strStockCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetVetoStockByStockCodeResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).GetVetoStockByStockCode(inValue)
            Return retVal.GetVetoStockByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-form member. A call with no arguments binds to the wrapper below
        ''' instead of this member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_TransactionLimit(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimitRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimitResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_TransactionLimit
            Return MyBase.Channel.Get_Limit_TransactionLimit(request)
        End Function
        
        ''' <summary>
        ''' Returns _Limit_TransactionLimitCalsavoDataTable, the type Update_Limit_TransactionLimit
        ''' accepts. Rows from this read or a filtered one can be edited and saved back with no
        ''' conversion. As a whole-table read, it is the most likely to reach the reply size cap.
        ''' </summary>
        Public Function Get_Limit_TransactionLimit() As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable
            ' No filter field is set, unlike the user-based transaction-limit reads that follow.
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimitRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimitRequest()
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimitResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_TransactionLimit(inValue)
            Return retVal.Get_Limit_TransactionLimitResult
        End Function
        
        ''' <summary>
        ''' Bound to Get_Limit_TransactionLimit_User; its request carries v_sUserID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_Get_Limit_TransactionLimit_User(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_TransactionLimit_User
            Return MyBase.Channel.Get_Limit_TransactionLimit_User(request)
        End Function
        
        ''' <summary>
        ''' Sends v_sUserID alone. The two-filter and three-filter reads below take the same user ID
        ''' as their first argument.
        ''' </summary>
        Public Function Get_Limit_TransactionLimit_User(ByVal v_sUserID As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserRequest()
            inValue.v_sUserID = v_sUserID
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_TransactionLimit_User(inValue)
            Return retVal.Get_Limit_TransactionLimit_UserResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-form member for the user-and-class read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_TransactionLimit_UserComplianceAssetClass(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserComplianceAssetClassRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserComplianceAssetClassResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_TransactionLimit_UserComplianceAssetClass
            Return MyBase.Channel.Get_Limit_TransactionLimit_UserComplianceAssetClass(request)
        End Function
        
        ''' <summary>
        ''' Takes user ID first and class second, set into v_sUserID and v_sComplianceAssetClass in
        ''' that order; both are String, so reversing them compiles.
        ''' </summary>
        Public Function Get_Limit_TransactionLimit_UserComplianceAssetClass(ByVal v_sUserID As String, ByVal v_sComplianceAssetClass As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserComplianceAssetClassRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserComplianceAssetClassRequest()
            inValue.v_sUserID = v_sUserID
            inValue.v_sComplianceAssetClass = v_sComplianceAssetClass
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserComplianceAssetClassResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_TransactionLimit_UserComplianceAssetClass(inValue)
            Return retVal.Get_Limit_TransactionLimit_UserComplianceAssetClassResult
        End Function
        
        ''' <summary>
        ''' Implements Update_Limit_TransactionLimit and returns its response to interface callers.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_Update_Limit_TransactionLimit(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_Limit_TransactionLimitRequest) As PelnoVik.RS_CALSAVORateRef.Update_Limit_TransactionLimitResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Update_Limit_TransactionLimit
            Return MyBase.Channel.Update_Limit_TransactionLimit(request)
        End Function
        
        ''' <summary>
        ''' Accepts _Limit_TransactionLimitCalsavoDataTable, the type every transaction-limit read
        ''' in this class returns, so rows from the narrowest or the widest read can be saved here.
        ''' </summary>
        Public Sub Update_Limit_TransactionLimit(ByVal v_DT As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Update_Limit_TransactionLimitRequest = New PelnoVik.RS_CALSAVORateRef.Update_Limit_TransactionLimitRequest()
            inValue.v_DT = v_DT
            CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Update_Limit_TransactionLimit(inValue)
        End Sub
        
        ''' <summary>
        ''' Unprefixed message-form member for the read that adds an Integer check level.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevel(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevel
            Return MyBase.Channel.Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevel(request)
        End Function
        
        ''' <summary>
        ''' v_iCheckLevel is an Integer, so it cannot be Nothing: a Nothing argument arrives as 0,
        ''' and the request cannot tell that apart from an explicit 0. Under Option Strict Off, a
        ''' Long such as 3000000000 passed here throws OverflowException at the call, before any
        ''' request is built.
        ''' </summary>
        Public Function Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevel(ByVal v_sUserID As String, ByVal v_sComplianceAssetClass As String, ByVal v_iCheckLevel As Integer) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelRequest()
            inValue.v_sUserID = v_sUserID
            inValue.v_sComplianceAssetClass = v_sComplianceAssetClass
            inValue.v_iCheckLevel = v_iCheckLevel
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevel(inValue)
            Return retVal.Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-form member for the read that filters by user, class and a type
        ''' string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_TransactionLimit_UserComplianceAssetClassType(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserComplianceAssetClassTypeRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserComplianceAssetClassTypeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_TransactionLimit_UserComplianceAssetClassType
            Return MyBase.Channel.Get_Limit_TransactionLimit_UserComplianceAssetClassType(request)
        End Function
        
        ''' <summary>
        ''' Takes the same user and class filters with a string v_sType in place of the check level.
        ''' All four transaction-limit reads return _Limit_TransactionLimitCalsavoDataTable.
        ''' </summary>
        Public Function Get_Limit_TransactionLimit_UserComplianceAssetClassType(ByVal v_sUserID As String, ByVal v_sComplianceAssetClass As String, ByVal v_sType As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserComplianceAssetClassTypeRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserComplianceAssetClassTypeRequest()
            inValue.v_sUserID = v_sUserID
            inValue.v_sComplianceAssetClass = v_sComplianceAssetClass
            inValue.v_sType = v_sType
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserComplianceAssetClassTypeResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_TransactionLimit_UserComplianceAssetClassType(inValue)
            Return retVal.Get_Limit_TransactionLimit_UserComplianceAssetClassTypeResult
        End Function
        
        ''' <summary>
        ''' Bound to CheckDealerLimitByUser; its response carries a single Boolean result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_CheckDealerLimitByUser(ByVal request As PelnoVik.RS_CALSAVORateRef.CheckDealerLimitByUserRequest) As PelnoVik.RS_CALSAVORateRef.CheckDealerLimitByUserResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.CheckDealerLimitByUser
            Return MyBase.Channel.CheckDealerLimitByUser(request)
        End Function
        
        ''' <summary>
        ''' Reduces the reply to one Boolean. A False result and a thrown exception are separate
        ''' outcomes, so a communication failure does not appear as False.
        ''' </summary>
        Public Function CheckDealerLimitByUser(ByVal v_sUser As String) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVORateRef.CheckDealerLimitByUserRequest = New PelnoVik.RS_CALSAVORateRef.CheckDealerLimitByUserRequest()
            inValue.v_sUser = v_sUser
            Dim retVal As PelnoVik.RS_CALSAVORateRef.CheckDealerLimitByUserResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).CheckDealerLimitByUser(inValue)
            Return retVal.CheckDealerLimitByUserResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-form member for the whole price-limit read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_PriceLimit(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_PriceLimitRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_PriceLimitResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_PriceLimit
            Return MyBase.Channel.Get_Limit_PriceLimit(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request and returns _Limit_PriceLimitCalsavoDataTable, the type
        ''' Update_Limit_PriceLimit takes.
        ''' </summary>
        Public Function Get_Limit_PriceLimit() As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_PriceLimitCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_PriceLimitRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_PriceLimitRequest()
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_PriceLimitResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_PriceLimit(inValue)
            Return retVal.Get_Limit_PriceLimitResult
        End Function
        
        ''' <summary>
        ''' Bound to Get_Limit_PriceLimitByStockCode by Implements; the request field is
        ''' v_sStockCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_Get_Limit_PriceLimitByStockCode(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_PriceLimitByStockCodeRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_PriceLimitByStockCodeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_PriceLimitByStockCode
            Return MyBase.Channel.Get_Limit_PriceLimitByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Sends v_sStockCode alone and returns the same _Limit_PriceLimitCalsavoDataTable that
        ''' Update_Limit_PriceLimit takes.
        ''' </summary>
        Public Function Get_Limit_PriceLimitByStockCode(ByVal v_sStockCode As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_PriceLimitCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_PriceLimitByStockCodeRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_PriceLimitByStockCodeRequest()
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_PriceLimitByStockCodeResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_PriceLimitByStockCode(inValue)
            Return retVal.Get_Limit_PriceLimitByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Implements Update_Limit_PriceLimit and returns the response object that the Sub below
        ''' drops.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_Update_Limit_PriceLimit(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_Limit_PriceLimitRequest) As PelnoVik.RS_CALSAVORateRef.Update_Limit_PriceLimitResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Update_Limit_PriceLimit
            Return MyBase.Channel.Update_Limit_PriceLimit(request)
        End Function
        
        ''' <summary>
        ''' Rows from the whole read and from the stock-code read share this table type, so either
        ''' can be edited and saved here. The parameter is v_DT, not DT as in the earlier updates;
        ''' only the name differs.
        ''' </summary>
        Public Sub Update_Limit_PriceLimit(ByVal v_DT As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_PriceLimitCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Update_Limit_PriceLimitRequest = New PelnoVik.RS_CALSAVORateRef.Update_Limit_PriceLimitRequest()
            inValue.v_DT = v_DT
            CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Update_Limit_PriceLimit(inValue)
        End Sub
        
        ''' <summary>
        ''' Unprefixed message-form member for the approval-limit read with three filters.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_ApprovalLimitByUser_CAClass_Company(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_ApprovalLimitByUser_CAClass_CompanyRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_ApprovalLimitByUser_CAClass_CompanyResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_ApprovalLimitByUser_CAClass_Company
            Return MyBase.Channel.Get_Limit_ApprovalLimitByUser_CAClass_Company(request)
        End Function
        
        ''' <summary>
        ''' Takes user ID, class and company ID in that order and sets v_sUserID, v_sCAClass and
        ''' v_sCompanyID to match. All three are String, so a company ID in the class position
        ''' compiles and is sent under the wrong field.
        ''' </summary>
        Public Function Get_Limit_ApprovalLimitByUser_CAClass_Company(ByVal v_sUserID As String, ByVal v_sCAClass As String, ByVal v_sCompanyID As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_ApprovalLimitCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_ApprovalLimitByUser_CAClass_CompanyRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_ApprovalLimitByUser_CAClass_CompanyRequest()
            inValue.v_sUserID = v_sUserID
            inValue.v_sCAClass = v_sCAClass
            inValue.v_sCompanyID = v_sCompanyID
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_ApprovalLimitByUser_CAClass_CompanyResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_ApprovalLimitByUser_CAClass_Company(inValue)
            Return retVal.Get_Limit_ApprovalLimitByUser_CAClass_CompanyResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-form member for the user-and-class approval-limit read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_ApprovalLimitByUser_CAClass(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_ApprovalLimitByUser_CAClassRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_ApprovalLimitByUser_CAClassResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_ApprovalLimitByUser_CAClass
            Return MyBase.Channel.Get_Limit_ApprovalLimitByUser_CAClass(request)
        End Function
        
        ''' <summary>
        ''' Drops the company filter of the three-filter read and keeps user ID and class in the
        ''' same order. The result type is unchanged.
        ''' </summary>
        Public Function Get_Limit_ApprovalLimitByUser_CAClass(ByVal v_sUserID As String, ByVal v_sCAClass As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_ApprovalLimitCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_ApprovalLimitByUser_CAClassRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_ApprovalLimitByUser_CAClassRequest()
            inValue.v_sUserID = v_sUserID
            inValue.v_sCAClass = v_sCAClass
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_ApprovalLimitByUser_CAClassResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_ApprovalLimitByUser_CAClass(inValue)
            Return retVal.Get_Limit_ApprovalLimitByUser_CAClassResult
        End Function
        
        ''' <summary>
        ''' Bound to Get_Limit_ApprovalLimitByUser; its request carries v_sUserID alone.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_Get_Limit_ApprovalLimitByUser(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_ApprovalLimitByUserRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_ApprovalLimitByUserResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_ApprovalLimitByUser
            Return MyBase.Channel.Get_Limit_ApprovalLimitByUser(request)
        End Function
        
        ''' <summary>
        ''' The widest of the three approval-limit reads. It returns the same
        ''' _Limit_ApprovalLimitCalsavoDataTable as the narrower two.
        ''' </summary>
        Public Function Get_Limit_ApprovalLimitByUser(ByVal v_sUserID As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_ApprovalLimitCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_ApprovalLimitByUserRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_ApprovalLimitByUserRequest()
            inValue.v_sUserID = v_sUserID
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_ApprovalLimitByUserResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_ApprovalLimitByUser(inValue)
            Return retVal.Get_Limit_ApprovalLimitByUserResult
        End Function
        
        ''' <summary>
        ''' Implements Update_Limit_ApprovalLimit and returns its response to interface callers.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_Update_Limit_ApprovalLimit(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_Limit_ApprovalLimitRequest) As PelnoVik.RS_CALSAVORateRef.Update_Limit_ApprovalLimitResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Update_Limit_ApprovalLimit
            Return MyBase.Channel.Update_Limit_ApprovalLimit(request)
        End Function
        
        ''' <summary>
        ''' Accepts the type all three approval-limit reads return. Rows that a caller has not
        ''' changed still carry RowState Unchanged, and it is that state, not this code, that marks
        ''' them apart from edited rows in the table sent.
        ''' </summary>
        Public Sub Update_Limit_ApprovalLimit(ByVal v_DT As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_ApprovalLimitCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Update_Limit_ApprovalLimitRequest = New PelnoVik.RS_CALSAVORateRef.Update_Limit_ApprovalLimitRequest()
            inValue.v_DT = v_DT
            CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Update_Limit_ApprovalLimit(inValue)
        End Sub
        
        ''' <summary>
        ''' Unprefixed message-form member for the whole tenor-limit read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_TenorLimit(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_TenorLimitRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_TenorLimitResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_TenorLimit
            Return MyBase.Channel.Get_Limit_TenorLimit(request)
        End Function
        
        ''' <summary>
        ''' A whole-table read of _Limit_TenorLimitCalsavoDataTable, the type Update_Limit_TenorLimit
        ''' accepts.
        ''' </summary>
        Public Function Get_Limit_TenorLimit() As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_TenorLimitCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_TenorLimitRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_TenorLimitRequest()
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_TenorLimitResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_TenorLimit(inValue)
            Return retVal.Get_Limit_TenorLimitResult
        End Function
        
        ''' <summary>
        ''' Implements Update_Limit_TenorLimit; the Sub below keeps only completion or the
        ''' exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_Update_Limit_TenorLimit(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_Limit_TenorLimitRequest) As PelnoVik.RS_CALSAVORateRef.Update_Limit_TenorLimitResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Update_Limit_TenorLimit
            Return MyBase.Channel.Update_Limit_TenorLimit(request)
        End Function
        
        ''' <summary>
        ''' Accepts rows from the whole tenor read and from both fund-based tenor reads below, since
        ''' all three return this table type.
        ''' </summary>
        Public Sub Update_Limit_TenorLimit(ByVal v_DT As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_TenorLimitCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Update_Limit_TenorLimitRequest = New PelnoVik.RS_CALSAVORateRef.Update_Limit_TenorLimitRequest()
            inValue.v_DT = v_DT
            CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Update_Limit_TenorLimit(inValue)
        End Sub
        
        ''' <summary>
        ''' Unprefixed message-form member for the fund-and-product-type tenor read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_TenorLimitByFund_ProductType(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_TenorLimitByFund_ProductTypeRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_TenorLimitByFund_ProductTypeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_TenorLimitByFund_ProductType
            Return MyBase.Channel.Get_Limit_TenorLimitByFund_ProductType(request)
        End Function
        
        ''' <summary>
        ''' Takes fund code first and product type second, set into v_sFundCode and v_sProductType.
        ''' Both are String, so reversed arguments compile.
        ''' </summary>
        Public Function Get_Limit_TenorLimitByFund_ProductType(ByVal v_sFundCode As String, ByVal v_sProductType As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_TenorLimitCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_TenorLimitByFund_ProductTypeRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_TenorLimitByFund_ProductTypeRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sProductType = v_sProductType
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_TenorLimitByFund_ProductTypeResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_TenorLimitByFund_ProductType(inValue)
            Return retVal.Get_Limit_TenorLimitByFund_ProductTypeResult
        End Function
        
        ''' <summary>
        ''' Bound to Get_Limit_TenorLimitByFund by Implements; its request carries v_sFundCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_Get_Limit_TenorLimitByFund(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_TenorLimitByFundRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_TenorLimitByFundResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_TenorLimitByFund
            Return MyBase.Channel.Get_Limit_TenorLimitByFund(request)
        End Function
        
        ''' <summary>
        ''' Sends the fund code alone; to narrow by product type as well,
        ''' Get_Limit_TenorLimitByFund_ProductType sends both values.
        ''' </summary>
        Public Function Get_Limit_TenorLimitByFund(ByVal v_sFundCode As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_TenorLimitCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_TenorLimitByFundRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_TenorLimitByFundRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_TenorLimitByFundResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_TenorLimitByFund(inValue)
            Return retVal.Get_Limit_TenorLimitByFundResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-form member for the whole alert-list read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_EmailAlertListCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_EmailAlertListCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_EmailAlertListCalsavoResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_EmailAlertListCalsavo
            Return MyBase.Channel.Get_Limit_EmailAlertListCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request and returns _Limit_EmailAlertListCalsavoDataTable, which both
        ''' filtered alert-list reads also return.
        ''' </summary>
        Public Function Get_Limit_EmailAlertListCalsavo() As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_EmailAlertListCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_EmailAlertListCalsavoRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_EmailAlertListCalsavoRequest()
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_EmailAlertListCalsavoResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_EmailAlertListCalsavo(inValue)
            Return retVal.Get_Limit_EmailAlertListCalsavoResult
        End Function
        
        ''' <summary>
        ''' Bound to Get_Limit_EmailAlertListCalsavoByAlertType; its request carries v_sAlertType.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_Get_Limit_EmailAlertListCalsavoByAlertType(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_EmailAlertListCalsavoByAlertTypeRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_EmailAlertListCalsavoByAlertTypeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_EmailAlertListCalsavoByAlertType
            Return MyBase.Channel.Get_Limit_EmailAlertListCalsavoByAlertType(request)
        End Function
        
        ''' <summary>
        ''' Sends v_sAlertType alone. The result type matches Update_Limit_EmailAlertListCalsavo.
        ''' </summary>
        Public Function Get_Limit_EmailAlertListCalsavoByAlertType(ByVal v_sAlertType As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_EmailAlertListCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_EmailAlertListCalsavoByAlertTypeRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_EmailAlertListCalsavoByAlertTypeRequest()
            inValue.v_sAlertType = v_sAlertType
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_EmailAlertListCalsavoByAlertTypeResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_EmailAlertListCalsavoByAlertType(inValue)
            Return retVal.Get_Limit_EmailAlertListCalsavoByAlertTypeResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-form member for the email-and-alert-type read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_EmailAlertListCalsavoByEmail(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_EmailAlertListCalsavoByEmailRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_EmailAlertListCalsavoByEmailResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_EmailAlertListCalsavoByEmail
            Return MyBase.Channel.Get_Limit_EmailAlertListCalsavoByEmail(request)
        End Function
        
        ''' <summary>
        ''' Takes the email string first and the alert type second, set into v_sEmail and
        ''' v_sAlertType in that order. Both are String, so the compiler accepts them reversed.
        ''' </summary>
        Public Function Get_Limit_EmailAlertListCalsavoByEmail(ByVal v_sEmail As String, ByVal v_sAlertType As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_EmailAlertListCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_EmailAlertListCalsavoByEmailRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_EmailAlertListCalsavoByEmailRequest()
            inValue.v_sEmail = v_sEmail
            inValue.v_sAlertType = v_sAlertType
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_EmailAlertListCalsavoByEmailResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_EmailAlertListCalsavoByEmail(inValue)
            Return retVal.Get_Limit_EmailAlertListCalsavoByEmailResult
        End Function
        
        ''' <summary>
        ''' Implements Update_Limit_EmailAlertListCalsavo and returns its response object to
        ''' interface callers.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_Update_Limit_EmailAlertListCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_Limit_EmailAlertListCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.Update_Limit_EmailAlertListCalsavoResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Update_Limit_EmailAlertListCalsavo
            Return MyBase.Channel.Update_Limit_EmailAlertListCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Accepts the alert-list table that all three alert-list reads return, so rows from any of
        ''' them can be saved here without conversion.
        ''' </summary>
        Public Sub Update_Limit_EmailAlertListCalsavo(ByVal v_DT As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance._Limit_EmailAlertListCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Update_Limit_EmailAlertListCalsavoRequest = New PelnoVik.RS_CALSAVORateRef.Update_Limit_EmailAlertListCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Update_Limit_EmailAlertListCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Unprefixed message-form member for the whole threshold tier read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaDORDAVIOThresholdTierCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOThresholdTierCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOThresholdTierCalsavoResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.GetaaDORDAVIOThresholdTierCalsavo
            Return MyBase.Channel.GetaaDORDAVIOThresholdTierCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Returns aaDORDAVIOThresholdTierCalsavoDataTable from dsCALSAVOCompliance. Every tier read returns
        ''' this type, and UpdateaaDORDAVIOThresholdTierCalsavo accepts it.
        ''' </summary>
        Public Function GetaaDORDAVIOThresholdTierCalsavo() As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance.aaDORDAVIOThresholdTierCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOThresholdTierCalsavoRequest = New PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOThresholdTierCalsavoRequest()
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOThresholdTierCalsavoResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).GetaaDORDAVIOThresholdTierCalsavo(inValue)
            Return retVal.GetaaDORDAVIOThresholdTierCalsavoResult
        End Function
        
        ''' <summary>
        ''' Bound to GetaaDORDAVIOThresholdTierCalsavoByTierID by Implements; its request carries
        ''' v_sTierID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_GetaaDORDAVIOThresholdTierCalsavoByTierID(ByVal request As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOThresholdTierCalsavoByTierIDRequest) As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOThresholdTierCalsavoByTierIDResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.GetaaDORDAVIOThresholdTierCalsavoByTierID
            Return MyBase.Channel.GetaaDORDAVIOThresholdTierCalsavoByTierID(request)
        End Function
        
        ''' <summary>
        ''' The tier ID travels as a String and nothing here normalizes it, so "1" and "01" are sent
        ''' as different values.
        ''' </summary>
        Public Function GetaaDORDAVIOThresholdTierCalsavoByTierID(ByVal v_sTierID As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance.aaDORDAVIOThresholdTierCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOThresholdTierCalsavoByTierIDRequest = New PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOThresholdTierCalsavoByTierIDRequest()
            inValue.v_sTierID = v_sTierID
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOThresholdTierCalsavoByTierIDResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).GetaaDORDAVIOThresholdTierCalsavoByTierID(inValue)
            Return retVal.GetaaDORDAVIOThresholdTierCalsavoByTierIDResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-form member. Its request type is separate from the whole-tier read's,
        ''' even though neither wrapper sets a field.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaDORDAVIOThresholdTierCalsavoByActiveNoTrigger(ByVal request As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerRequest) As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.GetaaDORDAVIOThresholdTierCalsavoByActiveNoTrigger
            Return MyBase.Channel.GetaaDORDAVIOThresholdTierCalsavoByActiveNoTrigger(request)
        End Function
        
        ''' <summary>
        ''' Parameterless, like the whole-tier read, but bound to a different contract operation.
        ''' The request carries no fields, so the choice between these two reads is made only by
        ''' which method is called.
        ''' </summary>
        Public Function GetaaDORDAVIOThresholdTierCalsavoByActiveNoTrigger() As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance.aaDORDAVIOThresholdTierCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerRequest = New PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerRequest()
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).GetaaDORDAVIOThresholdTierCalsavoByActiveNoTrigger(inValue)
            Return retVal.GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerResult
        End Function
        
        ''' <summary>
        ''' Implements UpdateaaDORDAVIOThresholdTierCalsavo and returns its response to interface
        ''' callers.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_UpdateaaDORDAVIOThresholdTierCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateaaDORDAVIOThresholdTierCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.UpdateaaDORDAVIOThresholdTierCalsavoResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.UpdateaaDORDAVIOThresholdTierCalsavo
            Return MyBase.Channel.UpdateaaDORDAVIOThresholdTierCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Accepts aaDORDAVIOThresholdTierCalsavoDataTable, so rows from the whole read, the tier
        ''' ID read or the parameterless filtered read can be saved here.
        ''' </summary>
        Public Sub UpdateaaDORDAVIOThresholdTierCalsavo(ByVal v_DT As PelnoVik.RS_CALSAVORateRef.dsCALSAVOCompliance.aaDORDAVIOThresholdTierCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateaaDORDAVIOThresholdTierCalsavoRequest = New PelnoVik.RS_CALSAVORateRef.UpdateaaDORDAVIOThresholdTierCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).UpdateaaDORDAVIOThresholdTierCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Bound to Get_Limit_DelegationHstByID; its request carries v_sID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_Get_Limit_DelegationHstByID(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByIDRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByIDResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_DelegationHstByID
            Return MyBase.Channel.Get_Limit_DelegationHstByID(request)
        End Function
        
        ''' <summary>
        ''' The delegation and approval tables belong to DsProRskMo, not dsCALSAVOCompliance. A table
        ''' type from one dataset is not accepted where the other dataset's type is declared.
        ''' </summary>
        Public Function Get_Limit_DelegationHstByID(ByVal v_sID As String) As PelnoVik.RS_CALSAVORateRef.DsProRskMo._Limit_DelegationHstDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByIDRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByIDRequest()
            ' Sends the ID as a String; no conversion or check happens on this side.
            inValue.v_sID = v_sID
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByIDResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_DelegationHstByID(inValue)
            Return retVal.Get_Limit_DelegationHstByIDResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-form member for the six-filter delegation read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_DelegationHstByExistRecordCheck(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByExistRecordCheckRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByExistRecordCheckResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_DelegationHstByExistRecordCheck
            Return MyBase.Channel.Get_Limit_DelegationHstByExistRecordCheck(request)
        End Function
        
        ''' <summary>
        ''' Takes six arguments, set in order into v_sFromUser, v_sToUser, v_sType, v_sCAClass,
        ''' v_dtCheckDate and v_sCompanyID. v_dtCheckDate is a Date value, so Nothing passed for it
        ''' becomes Date.MinValue, and the five strings can be reordered without a compile error.
        ''' </summary>
        Public Function Get_Limit_DelegationHstByExistRecordCheck(ByVal v_sFromUser As String, ByVal v_sToUser As String, ByVal v_sType As String, ByVal v_sCAClass As String, ByVal v_dtCheckDate As Date, ByVal v_sCompanyID As String) As PelnoVik.RS_CALSAVORateRef.DsProRskMo._Limit_DelegationHstDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByExistRecordCheckRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByExistRecordCheckRequest()
            inValue.v_sFromUser = v_sFromUser
            inValue.v_sToUser = v_sToUser
            inValue.v_sType = v_sType
            inValue.v_sCAClass = v_sCAClass
            inValue.v_dtCheckDate = v_dtCheckDate
            inValue.v_sCompanyID = v_sCompanyID
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByExistRecordCheckResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_DelegationHstByExistRecordCheck(inValue)
            Return retVal.Get_Limit_DelegationHstByExistRecordCheckResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-form member for the delegation read by from-user, date and type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_DelegationHstByDELUser(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByDELUserRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByDELUserResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_DelegationHstByDELUser
            Return MyBase.Channel.Get_Limit_DelegationHstByDELUser(request)
        End Function
        
        ''' <summary>
        ''' Takes from-user, business date and type, in that order. The Date sits between two
        ''' strings, so swapping the two strings compiles, while moving the Date into a String
        ''' position does not under Option Strict On.
        ''' </summary>
        Public Function Get_Limit_DelegationHstByDELUser(ByVal v_sFromUser As String, ByVal v_dtBizDate As Date, ByVal v_sType As String) As PelnoVik.RS_CALSAVORateRef.DsProRskMo._Limit_DelegationHstDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByDELUserRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByDELUserRequest()
            inValue.v_sFromUser = v_sFromUser
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_sType = v_sType
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByDELUserResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_DelegationHstByDELUser(inValue)
            Return retVal.Get_Limit_DelegationHstByDELUserResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-form member whose response carries a Double instead of a table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_DelegationHstByRecUserCAClassCompanyStartDate(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDate
            Return MyBase.Channel.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDate(request)
        End Function
        
        ''' <summary>
        ''' Returns one Double rather than rows. A caller converting it with CInt gets banker's
        ''' rounding, so 2.5 becomes 2 and 3.5 becomes 4; Math.Floor or Math.Round with an explicit
        ''' mode avoids that surprise.
        ''' </summary>
        Public Function Get_Limit_DelegationHstByRecUserCAClassCompanyStartDate(ByVal v_sToUser As String, ByVal v_sCAClass As String, ByVal v_sCompany As String, ByVal v_dtStartDate As Date) As Double
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateRequest()
            inValue.v_sToUser = v_sToUser
            inValue.v_sCAClass = v_sCAClass
            inValue.v_sCompany = v_sCompany
            inValue.v_dtStartDate = v_dtStartDate
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_DelegationHstByRecUserCAClassCompanyStartDate(inValue)
            Return retVal.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-form member whose result is the _UserDataTable variant of the
        ''' delegation table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_DelegationHstByRecUserCAClassDate(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByRecUserCAClassDateRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByRecUserCAClassDateResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_DelegationHstByRecUserCAClassDate
            Return MyBase.Channel.Get_Limit_DelegationHstByRecUserCAClassDate(request)
        End Function
        
        ''' <summary>
        ''' Takes to-user, class and date, and returns _Limit_DelegationHst_UserDataTable, a
        ''' different type from the other delegation reads. Its rows cannot be passed to
        ''' Update_Limit_DelegationHst.
        ''' </summary>
        Public Function Get_Limit_DelegationHstByRecUserCAClassDate(ByVal v_sToUser As String, ByVal v_sCAClass As String, ByVal v_dtDate As Date) As PelnoVik.RS_CALSAVORateRef.DsProRskMo._Limit_DelegationHst_UserDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByRecUserCAClassDateRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByRecUserCAClassDateRequest()
            inValue.v_sToUser = v_sToUser
            inValue.v_sCAClass = v_sCAClass
            inValue.v_dtDate = v_dtDate
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByRecUserCAClassDateResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_DelegationHstByRecUserCAClassDate(inValue)
            Return retVal.Get_Limit_DelegationHstByRecUserCAClassDateResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-form member whose response carries a Boolean result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_DelegationHstByFromUserCAClassCompanyDate(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByFromUserCAClassCompanyDateRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByFromUserCAClassCompanyDateResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Get_Limit_DelegationHstByFromUserCAClassCompanyDate
            Return MyBase.Channel.Get_Limit_DelegationHstByFromUserCAClassCompanyDate(request)
        End Function
        
        ''' <summary>
        ''' Takes from-user, class, company and start date, and returns a Boolean. A False result
        ''' and an exception are separate outcomes, so a failed call does not appear as False.
        ''' </summary>
        Public Function Get_Limit_DelegationHstByFromUserCAClassCompanyDate(ByVal v_sFromUser As String, ByVal v_sCAClass As String, ByVal v_sCompany As String, ByVal v_dtStartDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByFromUserCAClassCompanyDateRequest = New PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByFromUserCAClassCompanyDateRequest()
            inValue.v_sFromUser = v_sFromUser
            inValue.v_sCAClass = v_sCAClass
            inValue.v_sCompany = v_sCompany
            inValue.v_dtStartDate = v_dtStartDate
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByFromUserCAClassCompanyDateResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Get_Limit_DelegationHstByFromUserCAClassCompanyDate(inValue)
            Return retVal.Get_Limit_DelegationHstByFromUserCAClassCompanyDateResult
        End Function
        
        ''' <summary>
        ''' Implements Update_Limit_DelegationHst and returns the response object to interface
        ''' callers.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_Update_Limit_DelegationHst(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_Limit_DelegationHstRequest) As PelnoVik.RS_CALSAVORateRef.Update_Limit_DelegationHstResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.Update_Limit_DelegationHst
            Return MyBase.Channel.Update_Limit_DelegationHst(request)
        End Function
        
        ''' <summary>
        ''' Takes the DsProRskMo delegation table. As with Update_Limit_FundGrpCalsavo, rows travel as a
        ''' diffgram and nothing is written back into v_DT.
        ''' </summary>
        Public Sub Update_Limit_DelegationHst(ByVal v_DT As PelnoVik.RS_CALSAVORateRef.DsProRskMo._Limit_DelegationHstDataTable)
            ' Tables from Get_Limit_DelegationHstByID, Get_Limit_DelegationHstByExistRecordCheck
            ' and Get_Limit_DelegationHstByDELUser have this type. The _UserDataTable from
            ' Get_Limit_DelegationHstByRecUserCAClassDate does not, and cannot be used here.
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Update_Limit_DelegationHstRequest = New PelnoVik.RS_CALSAVORateRef.Update_Limit_DelegationHstRequest()
            inValue.v_DT = v_DT
            CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).Update_Limit_DelegationHst(inValue)
        End Sub
        
        ''' <summary>
        ''' Bound to GetFoDORDAVIOApprovalTrnCountByID by Implements; its request carries v_sTrxID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_GetFoDORDAVIOApprovalTrnCountByID(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnCountByIDRequest) As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnCountByIDResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.GetFoDORDAVIOApprovalTrnCountByID
            Return MyBase.Channel.GetFoDORDAVIOApprovalTrnCountByID(request)
        End Function
        
        ''' <summary>
        ''' Returns a count-named result as a Double. Comparing it with a whole number works for
        ''' exact values such as 0 or 3, but converting with CInt uses banker's rounding, so check
        ''' the value rather than rely on that conversion.
        ''' </summary>
        Public Function GetFoDORDAVIOApprovalTrnCountByID(ByVal v_sTrxID As String) As Double
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnCountByIDRequest = New PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnCountByIDRequest()
            inValue.v_sTrxID = v_sTrxID
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnCountByIDResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).GetFoDORDAVIOApprovalTrnCountByID(inValue)
            Return retVal.GetFoDORDAVIOApprovalTrnCountByIDResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-form member for the count by transaction ID and approver.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByRequest) As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy
            Return MyBase.Channel.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy(request)
        End Function
        
        ''' <summary>
        ''' The first argument fills the request's v_sTranID field, and the second fills
        ''' v_sApprovedBy; both are String, so reversing them compiles.
        ''' </summary>
        Public Function GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy(ByVal v_sTranID As String, ByVal v_sApprovedBy As String) As Double
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByRequest = New PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByRequest()
            inValue.v_sTranID = v_sTranID
            inValue.v_sApprovedBy = v_sApprovedBy
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy(inValue)
            Return retVal.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-form member whose response carries a Double total.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyRequest) As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany
            Return MyBase.Channel.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany(request)
        End Function
        
        ''' <summary>
        ''' Takes user, date and company ID. The Double result follows floating-point rules: adding
        ''' 0.1 and 0.2 gives a value slightly above 0.3, so compare totals against limits with a
        ''' tolerance or convert to Decimal first.
        ''' </summary>
        Public Function GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany(ByVal v_sUser As String, ByVal v_dtDate As Date, ByVal v_sCompanyID As String) As Double
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyRequest = New PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyRequest()
            inValue.v_sUser = v_sUser
            inValue.v_dtDate = v_dtDate
            inValue.v_sCompanyID = v_sCompanyID
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany(inValue)
            Return retVal.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-form member for the approval-record read by ID and approver.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByRequest) As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy
            Return MyBase.Channel.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy(request)
        End Function
        
        ''' <summary>
        ''' The first argument fills the request's v_sID field. The result is
        ''' FoDORDAVIOApprovalTrnDataTable, which UpdateFoDORDAVIOApprovalTrn accepts.
        ''' </summary>
        Public Function GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy(ByVal v_sID As String, ByVal v_sApprovedBy As String) As PelnoVik.RS_CALSAVORateRef.DsProRskMo.FoDORDAVIOApprovalTrnDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByRequest = New PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByRequest()
            inValue.v_sID = v_sID
            inValue.v_sApprovedBy = v_sApprovedBy
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy(inValue)
            Return retVal.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByResult
        End Function
        
        ''' <summary>
        ''' Bound to GetFoDORDAVIOApproalTrnByApprovalID by Implements, under the contract's own
        ''' spelling of that name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_GetFoDORDAVIOApproalTrnByApprovalID(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApproalTrnByApprovalIDRequest) As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApproalTrnByApprovalIDResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.GetFoDORDAVIOApproalTrnByApprovalID
            Return MyBase.Channel.GetFoDORDAVIOApproalTrnByApprovalID(request)
        End Function
        
        ''' <summary>
        ''' Sends v_sApprovalID alone and returns FoDORDAVIOApprovalTrnDataTable, the type the other
        ''' approval-record reads return and UpdateFoDORDAVIOApprovalTrn accepts.
        ''' </summary>
        Public Function GetFoDORDAVIOApproalTrnByApprovalID(ByVal v_sApprovalID As String) As PelnoVik.RS_CALSAVORateRef.DsProRskMo.FoDORDAVIOApprovalTrnDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApproalTrnByApprovalIDRequest = New PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApproalTrnByApprovalIDRequest()
            inValue.v_sApprovalID = v_sApprovalID
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApproalTrnByApprovalIDResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).GetFoDORDAVIOApproalTrnByApprovalID(inValue)
            Return retVal.GetFoDORDAVIOApproalTrnByApprovalIDResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-form member for the approval-record read by trade date and approver.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnByTradeDateApprovedByRequest) As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnByTradeDateApprovedByResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy
            Return MyBase.Channel.GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy(request)
        End Function
        
        ''' <summary>
        ''' Takes a Date first and the approver string second. Passing Nothing for the date sends
        ''' Date.MinValue, which is a valid Date and is not rejected here.
        ''' </summary>
        Public Function GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy(ByVal v_dtTradeDate As Date, ByVal v_sApprovedBy As String) As PelnoVik.RS_CALSAVORateRef.DsProRskMo.FoDORDAVIOApprovalTrnDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnByTradeDateApprovedByRequest = New PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnByTradeDateApprovedByRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sApprovedBy = v_sApprovedBy
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnByTradeDateApprovedByResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy(inValue)
            Return retVal.GetFoDORDAVIOApprovalTrnByTradeDateApprovedByResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-form member whose response carries a Double total.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyRequest) As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany
            Return MyBase.Channel.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany(request)
        End Function
        
        ''' <summary>
        ''' Takes the same user, date and company ID as
        ''' GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany, plus v_sCAClass as a fourth argument
        ''' that the EQT total does not have. The result is a Double, so the same floating-point
        ''' care applies.
        ''' </summary>
        Public Function GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany(ByVal v_sUser As String, ByVal v_dtDate As Date, ByVal v_sCompanyID As String, ByVal v_sCAClass As String) As Double
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyRequest = New PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyRequest()
            inValue.v_sUser = v_sUser
            inValue.v_dtDate = v_dtDate
            inValue.v_sCompanyID = v_sCompanyID
            inValue.v_sCAClass = v_sCAClass
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyResponse = CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany(inValue)
            Return retVal.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyResult
        End Function
        
        ''' <summary>
        ''' Implements UpdateFoDORDAVIOApprovalTrn and returns its response object to interface
        ''' callers.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_UpdateFoDORDAVIOApprovalTrn(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateFoDORDAVIOApprovalTrnRequest) As PelnoVik.RS_CALSAVORateRef.UpdateFoDORDAVIOApprovalTrnResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.UpdateFoDORDAVIOApprovalTrn
            Return MyBase.Channel.UpdateFoDORDAVIOApprovalTrn(request)
        End Function
        
        ''' <summary>
        ''' Takes FoDORDAVIOApprovalTrnDataTable, the type returned by the approval-record reads. Rows
        ''' read there can be edited and sent here with no conversion, but nothing comes back into
        ''' v_DT.
        ''' </summary>
        Public Sub UpdateFoDORDAVIOApprovalTrn(ByVal v_DT As PelnoVik.RS_CALSAVORateRef.DsProRskMo.FoDORDAVIOApprovalTrnDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateFoDORDAVIOApprovalTrnRequest = New PelnoVik.RS_CALSAVORateRef.UpdateFoDORDAVIOApprovalTrnRequest()
            inValue.v_DT = v_DT
            CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).UpdateFoDORDAVIOApprovalTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Bound to FoAAAAApprovalTrnReverseByEventTrxID by Implements; its request carries
        ''' v_sTranID alone.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFComplianceService_FoAAAAApprovalTrnReverseByEventTrxID(ByVal request As PelnoVik.RS_CALSAVORateRef.FoAAAAApprovalTrnReverseByEventTrxIDRequest) As PelnoVik.RS_CALSAVORateRef.FoAAAAApprovalTrnReverseByEventTrxIDResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFComplianceService.FoAAAAApprovalTrnReverseByEventTrxID
            Return MyBase.Channel.FoAAAAApprovalTrnReverseByEventTrxID(request)
        End Function
        
        ''' <summary>
        ''' A Sub with one string argument and no table. The reply is not read, so this method
        ''' cannot report whether any record matched the ID; a caller that needs to know can check
        ''' with one of the approval-record reads before or after.
        ''' </summary>
        Public Sub FoAAAAApprovalTrnReverseByEventTrxID(ByVal v_sTranID As String)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.FoAAAAApprovalTrnReverseByEventTrxIDRequest = New PelnoVik.RS_CALSAVORateRef.FoAAAAApprovalTrnReverseByEventTrxIDRequest()
            inValue.v_sTranID = v_sTranID
            CType(Me, PelnoVik.RS_CALSAVORateRef.ISDFComplianceService).FoAAAAApprovalTrnReverseByEventTrxID(inValue)
        End Sub
        
    End Class
    
End Namespace
