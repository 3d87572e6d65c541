Option Strict On
Option Explicit On


Imports DataSet
Namespace RS_CALSAVOEquity
    
    ''' <summary>
    ''' Client for ISDFComplianceService. Every operation appears twice here. The first is a
    ''' message-level member, hidden from IntelliSense by EditorBrowsable Advanced, that takes and
    ''' returns the request and response objects and hands them straight to the channel. The second
    ''' is a public member with plain parameters that packs them into a request, calls through the
    ''' interface and returns only the single result. DebuggerStepThrough makes the debugger step
    ''' over all of them. ClientBase opens the channel on the first call. Once a call fails with a
    ''' communication error, the instance is Faulted and every later call on it fails, so a new
    ''' instance is needed; Abort ends a faulted instance without throwing, while Close can throw.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CALSAVOComplianceServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CALSAVOEquity.ISDFComplianceService)
        Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService
        
        ''' <summary>
        ''' Reads the endpoint for this contract from the application configuration. ClientBase
        ''' throws when the configuration holds no such endpoint, or more than one, because it
        ''' cannot choose between them.
        ''' </summary>
        Public Sub New()
            ' Nothing runs after the base call, so the endpoint element that the base class picks
            ' supplies the binding, address and behaviors in full. A missing or duplicated
            ' endpoint therefore throws from New itself, before any service member is reached, and
            ' that is where such configuration mistakes should be caught.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks one named endpoint element from configuration, so several endpoints for the same
        ''' contract can sit side by side.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The name is passed on unchanged and compared with the name attribute of each
            ' endpoint element for this contract. A name that matches none of them makes the base
            ' constructor throw, so a misspelt name fails at construction rather than on the first
            ' call.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviors from the named configuration but replaces its address.
        ''' The string has to be an absolute URI, or building the address throws before any call is
        ''' made.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Only the address changes; the binding still comes from configuration. A scheme the
            ' configured binding cannot carry, such as an https address with a binding set up for
            ' http, is rejected when the channel is built on the first call, not here.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the overload above, but the address is built by the caller and can carry
        ''' identity and headers that a bare string cannot.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Headers and identity placed on the EndpointAddress go with the channel built from
            ' it, so they apply to each message this instance sends.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file at all; binding and address come wholly from the caller.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' No configuration is read, so any behaviors or credentials a configuration file would
            ' add are absent. Set them through the inherited Endpoint and ClientCredentials before
            ' the first call, because the channel opens on that call and the credentials can no
            ' longer be changed after it.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This message-level form returns the whole response object. Callers using it read the
        ''' result property themselves.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_FundGrpCalsavo(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_FundGrpCalsavoRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_FundGrpCalsavoResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_FundGrpCalsavo
            ' The request object reaches the channel exactly as given. Nothing here catches, so a
            ' fault, a timeout or a communication error reaches the caller unchanged.
            Return MyBase.Channel.Get_Limit_FundGrpCalsavo(request)
        End Function
        
        ''' <summary>
        ''' The request carries no fields. The caller gets whatever table the response holds, which
        ''' is Nothing when the service sends none.
        ''' </summary>
        Public Function Get_Limit_FundGrpCalsavo() As dsCALSAVOCompliance._Limit_FundGrpCalsavoDataTable
            ' A new request is built on each call, so nothing carries over from one call to the
            ' next and calls running at the same time never share a request.
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_FundGrpCalsavoRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_FundGrpCalsavoRequest()
            ' The cast makes the call go through the interface mapping rather than overload
            ' resolution on Me. Every public member below uses it, including those whose
            ' message-level member carries a long prefixed name.
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_FundGrpCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_FundGrpCalsavo(inValue)
            ' The result goes back with no check. A caller that reads Rows without first testing
            ' for Nothing gets a NullReferenceException when the service sends no table.
            Return retVal.Get_Limit_FundGrpCalsavoResult
        End Function
        
        ''' <summary>
        ''' Message-level form of Get_Limit_FundGrpCalsavoByFundGrpCode. Its wrapper takes a single
        ''' String, and if both members had that name, a call passing Nothing would be ambiguous
        ''' between the String overload and the request overload. The prefixed name avoids this. In
        ''' this class the prefix appears on exactly those operations whose public wrapper takes one
        ''' argument. The Implements clause, not the name, binds the member to the contract.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_Get_Limit_FundGrpCalsavoByFundGrpCode(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_FundGrpCalsavoByFundGrpCodeRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_FundGrpCalsavoByFundGrpCodeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_FundGrpCalsavoByFundGrpCode
            ' A pure pass-through: whatever is in v_sFundGrpCode, set by the wrapper or by a
            ' caller using this member directly, is what the service receives.
            Return MyBase.Channel.Get_Limit_FundGrpCalsavoByFundGrpCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type as Get_Limit_FundGrpCalsavo, so rows from either can be edited
        ''' and sent back through Update_Limit_FundGrpCalsavo.
        ''' </summary>
        Public Function Get_Limit_FundGrpCalsavoByFundGrpCode(ByVal v_sFundGrpCode As String) As dsCALSAVOCompliance._Limit_FundGrpCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_FundGrpCalsavoByFundGrpCodeRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_FundGrpCalsavoByFundGrpCodeRequest()
            ' The code is stored as given, with no trimming, no change of case and no test for
            ' Nothing or an empty string. How such values match is left to the service.
            inValue.v_sFundGrpCode = v_sFundGrpCode
            ' The member that takes the request object carries the long
            ' RS_CALSAVOEquity_ISDFComplianceService_ name, so the public name here only takes a
            ' String. The cast to the interface is what reaches the request-taking member through
            ' its Implements clause. Under Option Strict, calling
            ' Get_Limit_FundGrpCalsavoByFundGrpCode(inValue) on Me would not compile.
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_FundGrpCalsavoByFundGrpCodeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_FundGrpCalsavoByFundGrpCode(inValue)
            ' The caller owns the returned table. Its rows can be edited and the same table passed
            ' to Update_Limit_FundGrpCalsavo, where the row states decide what the service sees.
            Return retVal.Get_Limit_FundGrpCalsavoByFundGrpCodeResult
        End Function
        
        ''' <summary>
        ''' Message-level form of Update_Limit_FundGrpCalsavo. It still returns the response object
        ''' that the public Sub throws away, so a caller that needs the response message itself has
        ''' to come through here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_Update_Limit_FundGrpCalsavo(ByVal request As PelnoVik.RS_CALSAVOEquity.Update_Limit_FundGrpCalsavoRequest) As PelnoVik.RS_CALSAVOEquity.Update_Limit_FundGrpCalsavoResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Update_Limit_FundGrpCalsavo
            ' The request goes out with its table untouched. An empty table or Nothing is sent as
            ' is, and any rejection comes back as an exception.
            Return MyBase.Channel.Update_Limit_FundGrpCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole table in one call and gets nothing back; the response carries no result
        ''' and is dropped. Row states travel with the table, so only rows still marked added,
        ''' modified or deleted arrive as such. Rows already accepted locally arrive as unchanged.
        ''' Nothing is checked here, and a service fault surfaces as an exception from this call.
        ''' </summary>
        Public Sub Update_Limit_FundGrpCalsavo(ByVal DT As dsCALSAVOCompliance._Limit_FundGrpCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Update_Limit_FundGrpCalsavoRequest = New PelnoVik.RS_CALSAVOEquity.Update_Limit_FundGrpCalsavoRequest()
            ' The caller's table is put into the request with no check for Nothing or for pending
            ' changes. A table whose rows are all unchanged still costs a full round trip.
            inValue.DT = DT
            ' The response is not kept. No AcceptChanges is called on DT after a successful send,
            ' so its rows stay marked added, modified or deleted. Passing the same table again
            ' sends those rows again, so callers should accept the changes themselves once this
            ' call returns without an exception.
            CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Update_Limit_FundGrpCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level form of Get_Limit_FundGrpAssignCalsavo. It shares its name with the public
        ''' member, which takes no arguments. A call with no arguments picks the wrapper and a call
        ''' with a request object picks this member, so the two never clash.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_FundGrpAssignCalsavo(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_FundGrpAssignCalsavoRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_FundGrpAssignCalsavoResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_FundGrpAssignCalsavo
            ' Forwards the empty request unchanged; the response object, not just its table, comes
            ' back to whoever calls this form.
            Return MyBase.Channel.Get_Limit_FundGrpAssignCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Fetches the fund group assignments with no filter sent. The ByFundGrpCode and ByFundCode
        ''' lookups below return this same table type, and all three can feed
        ''' Update_Limit_FundGrpAssignCalsavo.
        ''' </summary>
        Public Function Get_Limit_FundGrpAssignCalsavo() As dsCALSAVOCompliance._Limit_FundGrpAssignCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_FundGrpAssignCalsavoRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_FundGrpAssignCalsavoRequest()
            ' Through the interface cast, inValue reaches the request overload above and from
            ' there the channel. The response object goes no further than this method.
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_FundGrpAssignCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_FundGrpAssignCalsavo(inValue)
            Return retVal.Get_Limit_FundGrpAssignCalsavoResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the assignment lookup by fund group code, prefixed under the
        ''' one-argument rule noted on the FundGrpCalsavo lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_Get_Limit_FundGrpAssignCalsavoByFundGrpCode(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_FundGrpAssignCalsavoByFundGrpCodeRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_FundGrpAssignCalsavoByFundGrpCodeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_FundGrpAssignCalsavoByFundGrpCode
            Return MyBase.Channel.Get_Limit_FundGrpAssignCalsavoByFundGrpCode(request)
        End Function
        
        ''' <summary>
        ''' Same table type as Get_Limit_FundGrpAssignCalsavo and Update_Limit_FundGrpAssignCalsavo.
        ''' </summary>
        Public Function Get_Limit_FundGrpAssignCalsavoByFundGrpCode(ByVal v_sFundGrpCode As String) As dsCALSAVOCompliance._Limit_FundGrpAssignCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_FundGrpAssignCalsavoByFundGrpCodeRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_FundGrpAssignCalsavoByFundGrpCodeRequest()
            ' The group code goes into v_sFundGrpCode on this operation's own request class. The
            ' field shares its name with the FundGrpCalsavo request, but the two request types are
            ' distinct and cannot stand in for each other.
            inValue.v_sFundGrpCode = v_sFundGrpCode
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_FundGrpAssignCalsavoByFundGrpCodeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_FundGrpAssignCalsavoByFundGrpCode(inValue)
            Return retVal.Get_Limit_FundGrpAssignCalsavoByFundGrpCodeResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the assignment lookup by fund code, prefixed under the same
        ''' one-argument rule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_Get_Limit_FundGrpAssignCalsavoByFundCode(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_FundGrpAssignCalsavoByFundCodeRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_FundGrpAssignCalsavoByFundCodeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_FundGrpAssignCalsavoByFundCode
            Return MyBase.Channel.Get_Limit_FundGrpAssignCalsavoByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Filters by fund code rather than fund group code; same table type as the other
        ''' assignment lookups.
        ''' </summary>
        Public Function Get_Limit_FundGrpAssignCalsavoByFundCode(ByVal v_sFundCode As String) As dsCALSAVOCompliance._Limit_FundGrpAssignCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_FundGrpAssignCalsavoByFundCodeRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_FundGrpAssignCalsavoByFundCodeRequest()
            ' The value lands in v_sFundCode, not v_sFundGrpCode. Passing a fund group code here
            ' still compiles because both are strings, but it asks the service for a fund with
            ' that code.
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_FundGrpAssignCalsavoByFundCodeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_FundGrpAssignCalsavoByFundCode(inValue)
            Return retVal.Get_Limit_FundGrpAssignCalsavoByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Message-level form of Update_Limit_FundGrpAssignCalsavo; it returns the response that
        ''' the public Sub discards.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_Update_Limit_FundGrpAssignCalsavo(ByVal request As PelnoVik.RS_CALSAVOEquity.Update_Limit_FundGrpAssignCalsavoRequest) As PelnoVik.RS_CALSAVOEquity.Update_Limit_FundGrpAssignCalsavoResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Update_Limit_FundGrpAssignCalsavo
            Return MyBase.Channel.Update_Limit_FundGrpAssignCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Row states travel with the table as described on Update_Limit_FundGrpCalsavo; nothing comes
        ''' back.
        ''' </summary>
        Public Sub Update_Limit_FundGrpAssignCalsavo(ByVal DT As dsCALSAVOCompliance._Limit_FundGrpAssignCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Update_Limit_FundGrpAssignCalsavoRequest = New PelnoVik.RS_CALSAVOEquity.Update_Limit_FundGrpAssignCalsavoRequest()
            inValue.DT = DT
            ' As with Update_Limit_FundGrpCalsavo, the table's row states are left as they were
            ' after the call, so accept them locally once this returns without an exception.
            CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Update_Limit_FundGrpAssignCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level form of GetFundGrpLimitTypeByLimitType, prefixed because the wrapper takes
        ''' one argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_GetFundGrpLimitTypeByLimitType(ByVal request As PelnoVik.RS_CALSAVOEquity.GetFundGrpLimitTypeByLimitTypeRequest) As PelnoVik.RS_CALSAVOEquity.GetFundGrpLimitTypeByLimitTypeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.GetFundGrpLimitTypeByLimitType
            Return MyBase.Channel.GetFundGrpLimitTypeByLimitType(request)
        End Function
        
        ''' <summary>
        ''' Same table type as Update_Limit_FundGrpLimitType.
        ''' </summary>
        Public Function GetFundGrpLimitTypeByLimitType(ByVal v_strLimitType As String) As dsCALSAVOCompliance._Limit_FundGrpLimitTypeDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetFundGrpLimitTypeByLimitTypeRequest = New PelnoVik.RS_CALSAVOEquity.GetFundGrpLimitTypeByLimitTypeRequest()
            ' Fields on the limit type requests carry the v_str prefix, unlike the v_s fields on
            ' the assignment requests. A field assignment copied from one request class to another
            ' has to be renamed to compile.
            inValue.v_strLimitType = v_strLimitType
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetFundGrpLimitTypeByLimitTypeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).GetFundGrpLimitTypeByLimitType(inValue)
            Return retVal.GetFundGrpLimitTypeByLimitTypeResult
        End Function
        
        ''' <summary>
        ''' Message-level form of Update_Limit_FundGrpLimitType; the public Sub drops what this
        ''' returns.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_Update_Limit_FundGrpLimitType(ByVal request As PelnoVik.RS_CALSAVOEquity.Update_Limit_FundGrpLimitTypeRequest) As PelnoVik.RS_CALSAVOEquity.Update_Limit_FundGrpLimitTypeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Update_Limit_FundGrpLimitType
            Return MyBase.Channel.Update_Limit_FundGrpLimitType(request)
        End Function
        
        ''' <summary>
        ''' Row states travel with the table as described on Update_Limit_FundGrpCalsavo; nothing comes
        ''' back.
        ''' </summary>
        Public Sub Update_Limit_FundGrpLimitType(ByVal DT As dsCALSAVOCompliance._Limit_FundGrpLimitTypeDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Update_Limit_FundGrpLimitTypeRequest = New PelnoVik.RS_CALSAVOEquity.Update_Limit_FundGrpLimitTypeRequest()
            inValue.DT = DT
            ' The call either completes or throws. Nothing is returned, and DT keeps its row
            ' states afterwards.
            CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Update_Limit_FundGrpLimitType(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level form of the fund group limit type lookup by fund group code, prefixed
        ''' under the one-argument rule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_GetFundGrpLimitTypeByFundGrpCode(ByVal request As PelnoVik.RS_CALSAVOEquity.GetFundGrpLimitTypeByFundGrpCodeRequest) As PelnoVik.RS_CALSAVOEquity.GetFundGrpLimitTypeByFundGrpCodeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.GetFundGrpLimitTypeByFundGrpCode
            Return MyBase.Channel.GetFundGrpLimitTypeByFundGrpCode(request)
        End Function
        
        ''' <summary>
        ''' Looks up by fund group code alone; GetFundGrpLimitTypeByFundGrpCode_LimitType adds the
        ''' limit type as a second filter. Both return the table type that
        ''' Update_Limit_FundGrpLimitType takes.
        ''' </summary>
        Public Function GetFundGrpLimitTypeByFundGrpCode(ByVal v_strFundGrpCode As String) As dsCALSAVOCompliance._Limit_FundGrpLimitTypeDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetFundGrpLimitTypeByFundGrpCodeRequest = New PelnoVik.RS_CALSAVOEquity.GetFundGrpLimitTypeByFundGrpCodeRequest()
            ' Stored as v_strFundGrpCode, with the v_str prefix, unlike v_sFundGrpCode on the
            ' assignment requests.
            inValue.v_strFundGrpCode = v_strFundGrpCode
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetFundGrpLimitTypeByFundGrpCodeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).GetFundGrpLimitTypeByFundGrpCode(inValue)
            Return retVal.GetFundGrpLimitTypeByFundGrpCodeResult
        End Function
        
        ''' <summary>
        ''' Message-level form sharing its name with the two-string wrapper. With one parameter here
        ''' and two there, even a call passing Nothing has only one candidate, so the shared name
        ''' causes no ambiguity.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFundGrpLimitTypeByFundGrpCode_LimitType(ByVal request As PelnoVik.RS_CALSAVOEquity.GetFundGrpLimitTypeByFundGrpCode_LimitTypeRequest) As PelnoVik.RS_CALSAVOEquity.GetFundGrpLimitTypeByFundGrpCode_LimitTypeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.GetFundGrpLimitTypeByFundGrpCode_LimitType
            Return MyBase.Channel.GetFundGrpLimitTypeByFundGrpCode_LimitType(request)
        End Function
        
        ''' <summary>
        ''' Fund group code first, limit type second; both are strings, so a swap compiles silently.
        ''' </summary>
        Public Function GetFundGrpLimitTypeByFundGrpCode_LimitType(ByVal v_strFundGrpCode As String, ByVal v_strLimitType As String) As dsCALSAVOCompliance._Limit_FundGrpLimitTypeDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetFundGrpLimitTypeByFundGrpCode_LimitTypeRequest = New PelnoVik.RS_CALSAVOEquity.GetFundGrpLimitTypeByFundGrpCode_LimitTypeRequest()
            ' Both fields are set from the arguments before the call. Passing Nothing for either
            ' sends Nothing, and what that matches is up to the service.
            inValue.v_strFundGrpCode = v_strFundGrpCode
            inValue.v_strLimitType = v_strLimitType
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetFundGrpLimitTypeByFundGrpCode_LimitTypeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).GetFundGrpLimitTypeByFundGrpCode_LimitType(inValue)
            Return retVal.GetFundGrpLimitTypeByFundGrpCode_LimitTypeResult
        End Function
        
        ''' <summary>
        ''' Message-level form of GetFundLimitTypeByLimitType, prefixed under the one-argument rule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_GetFundLimitTypeByLimitType(ByVal request As PelnoVik.RS_CALSAVOEquity.GetFundLimitTypeByLimitTypeRequest) As PelnoVik.RS_CALSAVOEquity.GetFundLimitTypeByLimitTypeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.GetFundLimitTypeByLimitType
            Return MyBase.Channel.GetFundLimitTypeByLimitType(request)
        End Function
        
        ''' <summary>
        ''' Same table type as Update_Limit_FundLimitType.
        ''' </summary>
        Public Function GetFundLimitTypeByLimitType(ByVal v_strLimitType As String) As dsCALSAVOCompliance._Limit_FundLimitTypeDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetFundLimitTypeByLimitTypeRequest = New PelnoVik.RS_CALSAVOEquity.GetFundLimitTypeByLimitTypeRequest()
            ' The argument is the same as for GetFundGrpLimitTypeByLimitType, but the result is
            ' _Limit_FundLimitTypeDataTable. Fund rows and fund group rows therefore cannot be
            ' mixed in one update.
            inValue.v_strLimitType = v_strLimitType
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetFundLimitTypeByLimitTypeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).GetFundLimitTypeByLimitType(inValue)
            Return retVal.GetFundLimitTypeByLimitTypeResult
        End Function
        
        ''' <summary>
        ''' Message-level form of Update_Limit_FundLimitType, returning the response that the
        ''' wrapper ignores.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_Update_Limit_FundLimitType(ByVal request As PelnoVik.RS_CALSAVOEquity.Update_Limit_FundLimitTypeRequest) As PelnoVik.RS_CALSAVOEquity.Update_Limit_FundLimitTypeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Update_Limit_FundLimitType
            Return MyBase.Channel.Update_Limit_FundLimitType(request)
        End Function
        
        ''' <summary>
        ''' Row states travel with the table as described on Update_Limit_FundGrpCalsavo; nothing comes
        ''' back.
        ''' </summary>
        Public Sub Update_Limit_FundLimitType(ByVal DT As dsCALSAVOCompliance._Limit_FundLimitTypeDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Update_Limit_FundLimitTypeRequest = New PelnoVik.RS_CALSAVOEquity.Update_Limit_FundLimitTypeRequest()
            inValue.DT = DT
            ' Goes through the interface like the lookups. Only an exception tells the caller that
            ' something went wrong, and DT keeps its row states either way.
            CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Update_Limit_FundLimitType(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level form of GetFundLimitTypeByFundCode, prefixed under the one-argument rule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_GetFundLimitTypeByFundCode(ByVal request As PelnoVik.RS_CALSAVOEquity.GetFundLimitTypeByFundCodeRequest) As PelnoVik.RS_CALSAVOEquity.GetFundLimitTypeByFundCodeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.GetFundLimitTypeByFundCode
            Return MyBase.Channel.GetFundLimitTypeByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Fund-level counterpart of GetFundGrpLimitTypeByFundGrpCode. Its table is the one
        ''' Update_Limit_FundLimitType takes, and GetFundLimitTypeByFundCode_LimitType narrows the
        ''' same query by limit type.
        ''' </summary>
        Public Function GetFundLimitTypeByFundCode(ByVal v_strFundCode As String) As dsCALSAVOCompliance._Limit_FundLimitTypeDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetFundLimitTypeByFundCodeRequest = New PelnoVik.RS_CALSAVOEquity.GetFundLimitTypeByFundCodeRequest()
            inValue.v_strFundCode = v_strFundCode
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetFundLimitTypeByFundCodeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).GetFundLimitTypeByFundCode(inValue)
            Return retVal.GetFundLimitTypeByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Message-level form sharing the wrapper's name; one parameter here against two there
        ''' keeps the overloads apart.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFundLimitTypeByFundCode_LimitType(ByVal request As PelnoVik.RS_CALSAVOEquity.GetFundLimitTypeByFundCode_LimitTypeRequest) As PelnoVik.RS_CALSAVOEquity.GetFundLimitTypeByFundCode_LimitTypeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.GetFundLimitTypeByFundCode_LimitType
            Return MyBase.Channel.GetFundLimitTypeByFundCode_LimitType(request)
        End Function
        
        ''' <summary>
        ''' Fund code first, limit type second; both are strings, so a swap compiles silently.
        ''' </summary>
        Public Function GetFundLimitTypeByFundCode_LimitType(ByVal v_strFundCode As String, ByVal v_strLimitType As String) As dsCALSAVOCompliance._Limit_FundLimitTypeDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetFundLimitTypeByFundCode_LimitTypeRequest = New PelnoVik.RS_CALSAVOEquity.GetFundLimitTypeByFundCode_LimitTypeRequest()
            ' The fund code fills v_strFundCode and the limit type fills v_strLimitType, in the
            ' same order as the parameters.
            inValue.v_strFundCode = v_strFundCode
            inValue.v_strLimitType = v_strLimitType
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetFundLimitTypeByFundCode_LimitTypeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).GetFundLimitTypeByFundCode_LimitType(inValue)
            Return retVal.GetFundLimitTypeByFundCode_LimitTypeResult
        End Function
        
        ''' <summary>
        ''' Message-level form of GetStockAttributeByLTAttribute, sharing the wrapper's name because
        ''' the wrapper takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetStockAttributeByLTAttribute(ByVal request As PelnoVik.RS_CALSAVOEquity.GetStockAttributeByLTAttributeRequest) As PelnoVik.RS_CALSAVOEquity.GetStockAttributeByLTAttributeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.GetStockAttributeByLTAttribute
            Return MyBase.Channel.GetStockAttributeByLTAttribute(request)
        End Function
        
        ''' <summary>
        ''' Limit type first, attribute second. The result is the type Update_Limit_StockAttribute
        ''' accepts.
        ''' </summary>
        Public Function GetStockAttributeByLTAttribute(ByVal v_strLimitType As String, ByVal v_strAttribute As String) As dsCALSAVOCompliance._Limit_StockAttributeDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetStockAttributeByLTAttributeRequest = New PelnoVik.RS_CALSAVOEquity.GetStockAttributeByLTAttributeRequest()
            ' The wrapper sets both fields on each call, so there is no way through it to send an
            ' attribute without a limit type, though either value may be Nothing.
            inValue.v_strLimitType = v_strLimitType
            inValue.v_strAttribute = v_strAttribute
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetStockAttributeByLTAttributeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).GetStockAttributeByLTAttribute(inValue)
            Return retVal.GetStockAttributeByLTAttributeResult
        End Function
        
        ''' <summary>
        ''' Message-level form of GetStockAttributeByStockCode, prefixed under the one-argument
        ''' rule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_GetStockAttributeByStockCode(ByVal request As PelnoVik.RS_CALSAVOEquity.GetStockAttributeByStockCodeRequest) As PelnoVik.RS_CALSAVOEquity.GetStockAttributeByStockCodeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.GetStockAttributeByStockCode
            Return MyBase.Channel.GetStockAttributeByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Looks up by stock code alone. It returns _Limit_StockAttributeDataTable, the same type
        ''' as GetStockAttributeByLTAttribute and the three-argument lookup, so the result of any of
        ''' them can feed Update_Limit_StockAttribute.
        ''' </summary>
        Public Function GetStockAttributeByStockCode(ByVal v_strStockCode As String) As dsCALSAVOCompliance._Limit_StockAttributeDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetStockAttributeByStockCodeRequest = New PelnoVik.RS_CALSAVOEquity.GetStockAttributeByStockCodeRequest()
            ' The stock code travels as v_strStockCode and is not checked for Nothing or blanks
            ' here.
            inValue.v_strStockCode = v_strStockCode
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetStockAttributeByStockCodeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).GetStockAttributeByStockCode(inValue)
            Return retVal.GetStockAttributeByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Message-level form of Update_Limit_StockAttribute.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_Update_Limit_StockAttribute(ByVal request As PelnoVik.RS_CALSAVOEquity.Update_Limit_StockAttributeRequest) As PelnoVik.RS_CALSAVOEquity.Update_Limit_StockAttributeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Update_Limit_StockAttribute
            Return MyBase.Channel.Update_Limit_StockAttribute(request)
        End Function
        
        ''' <summary>
        ''' Row states travel with the table as described on Update_Limit_FundGrpCalsavo; nothing comes
        ''' back.
        ''' </summary>
        Public Sub Update_Limit_StockAttribute(ByVal DT As dsCALSAVOCompliance._Limit_StockAttributeDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Update_Limit_StockAttributeRequest = New PelnoVik.RS_CALSAVOEquity.Update_Limit_StockAttributeRequest()
            inValue.DT = DT
            ' As with the other updates, DT's row states are not reset after the call, so a second
            ' send repeats the same changes.
            CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Update_Limit_StockAttribute(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level form of the three-filter stock attribute lookup; same name as the wrapper,
        ''' which takes three strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetStockAttributeByStockCode_LimitType_Attribute(ByVal request As PelnoVik.RS_CALSAVOEquity.GetStockAttributeByStockCode_LimitType_AttributeRequest) As PelnoVik.RS_CALSAVOEquity.GetStockAttributeByStockCode_LimitType_AttributeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.GetStockAttributeByStockCode_LimitType_Attribute
            Return MyBase.Channel.GetStockAttributeByStockCode_LimitType_Attribute(request)
        End Function
        
        ''' <summary>
        ''' Three strings in the order stock code, limit type, attribute; a swap among them compiles
        ''' and sends a wrong query.
        ''' </summary>
        Public Function GetStockAttributeByStockCode_LimitType_Attribute(ByVal v_sStockCode As String, ByVal v_sLimitType As String, ByVal v_sAttribute As String) As dsCALSAVOCompliance._Limit_StockAttributeDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetStockAttributeByStockCode_LimitType_AttributeRequest = New PelnoVik.RS_CALSAVOEquity.GetStockAttributeByStockCode_LimitType_AttributeRequest()
            ' These fields use the v_s prefix, unlike the v_str fields on the other stock
            ' attribute requests. Each is set by its own name: stock code, then limit type, then
            ' attribute.
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sLimitType = v_sLimitType
            inValue.v_sAttribute = v_sAttribute
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetStockAttributeByStockCode_LimitType_AttributeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).GetStockAttributeByStockCode_LimitType_Attribute(inValue)
            Return retVal.GetStockAttributeByStockCode_LimitType_AttributeResult
        End Function
        
        ''' <summary>
        ''' Message-level form of GetStockAttributeByLTAttributeStockName, sharing the name of its
        ''' two-string wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetStockAttributeByLTAttributeStockName(ByVal request As PelnoVik.RS_CALSAVOEquity.GetStockAttributeByLTAttributeStockNameRequest) As PelnoVik.RS_CALSAVOEquity.GetStockAttributeByLTAttributeStockNameResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.GetStockAttributeByLTAttributeStockName
            Return MyBase.Channel.GetStockAttributeByLTAttributeStockName(request)
        End Function
        
        ''' <summary>
        ''' Returns _Limit_StockAttribute_StockNameDataTable, not _Limit_StockAttributeDataTable.
        ''' Its rows cannot go to Update_Limit_StockAttribute, unlike those of the other stock
        ''' attribute lookups.
        ''' </summary>
        Public Function GetStockAttributeByLTAttributeStockName(ByVal v_strLimitType As String, ByVal v_strAttribute As String) As dsCALSAVOCompliance._Limit_StockAttribute_StockNameDataTable
            ' Built like the request of GetStockAttributeByLTAttribute, with the same two field
            ' names, but this is its own request class and a different operation runs on the
            ' service.
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetStockAttributeByLTAttributeStockNameRequest = New PelnoVik.RS_CALSAVOEquity.GetStockAttributeByLTAttributeStockNameRequest()
            inValue.v_strLimitType = v_strLimitType
            inValue.v_strAttribute = v_strAttribute
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetStockAttributeByLTAttributeStockNameResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).GetStockAttributeByLTAttributeStockName(inValue)
            Return retVal.GetStockAttributeByLTAttributeStockNameResult
        End Function
        
        ''' <summary>
        ''' Message-level form of GetVetoFundbyCriteria; its wrapper takes two strings, so the two
        ''' share a name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetVetoFundbyCriteria(ByVal request As PelnoVik.RS_CALSAVOEquity.GetVetoFundbyCriteriaRequest) As PelnoVik.RS_CALSAVOEquity.GetVetoFundbyCriteriaResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.GetVetoFundbyCriteria
            Return MyBase.Channel.GetVetoFundbyCriteria(request)
        End Function
        
        ''' <summary>
        ''' Key and value are passed on as given, with no check here. The result is the same type
        ''' UpdateFundVeto accepts.
        ''' </summary>
        Public Function GetVetoFundbyCriteria(ByVal v_sKey As String, ByVal v_sValue As String) As dsCALSAVOCompliance._VetoFundDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetVetoFundbyCriteriaRequest = New PelnoVik.RS_CALSAVOEquity.GetVetoFundbyCriteriaRequest()
            ' Key and value go into v_sKey and v_sValue unchanged. Nothing here limits which keys
            ' may be used, so a key the service does not know still reaches it as an ordinary
            ' string.
            inValue.v_sKey = v_sKey
            inValue.v_sValue = v_sValue
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetVetoFundbyCriteriaResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).GetVetoFundbyCriteria(inValue)
            Return retVal.GetVetoFundbyCriteriaResult
        End Function
        
        ''' <summary>
        ''' Message-level form of GetVetoStockbyCriteria, also sharing its name with a two-string
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetVetoStockbyCriteria(ByVal request As PelnoVik.RS_CALSAVOEquity.GetVetoStockbyCriteriaRequest) As PelnoVik.RS_CALSAVOEquity.GetVetoStockbyCriteriaResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.GetVetoStockbyCriteria
            Return MyBase.Channel.GetVetoStockbyCriteria(request)
        End Function
        
        ''' <summary>
        ''' Same criteria form as GetVetoFundbyCriteria, but returns _VetoStockDataTable, the type
        ''' UpdateStockVeto accepts.
        ''' </summary>
        Public Function GetVetoStockbyCriteria(ByVal v_sKey As String, ByVal v_sValue As String) As dsCALSAVOCompliance._VetoStockDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetVetoStockbyCriteriaRequest = New PelnoVik.RS_CALSAVOEquity.GetVetoStockbyCriteriaRequest()
            ' The same two fields as the fund criteria request, on a different request class. The
            ' same key and value sent here query stock vetoes instead of fund vetoes.
            inValue.v_sKey = v_sKey
            inValue.v_sValue = v_sValue
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetVetoStockbyCriteriaResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).GetVetoStockbyCriteria(inValue)
            Return retVal.GetVetoStockbyCriteriaResult
        End Function
        
        ''' <summary>
        ''' Message-level form of GetVetoByCriteria, sharing its name with the three-string wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetVetoByCriteria(ByVal request As PelnoVik.RS_CALSAVOEquity.GetVetoByCriteriaRequest) As PelnoVik.RS_CALSAVOEquity.GetVetoByCriteriaResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.GetVetoByCriteria
            Return MyBase.Channel.GetVetoByCriteria(request)
        End Function
        
        ''' <summary>
        ''' Carries a third value, v_sSign, between key and value. All three are passed on
        ''' unchanged, and how they are matched is left to the service. No update member in this
        ''' client accepts the _VetoDataTable it returns.
        ''' </summary>
        Public Function GetVetoByCriteria(ByVal v_sKey As String, ByVal v_sSign As String, ByVal v_sValue As String) As dsCALSAVOCompliance._VetoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetVetoByCriteriaRequest = New PelnoVik.RS_CALSAVOEquity.GetVetoByCriteriaRequest()
            inValue.v_sKey = v_sKey
            ' v_sSign sits between key and value in both the parameter list and the request. A
            ' two-argument call written for GetVetoFundbyCriteria will not compile here until the
            ' sign is added as the second argument.
            inValue.v_sSign = v_sSign
            inValue.v_sValue = v_sValue
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetVetoByCriteriaResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).GetVetoByCriteria(inValue)
            Return retVal.GetVetoByCriteriaResult
        End Function
        
        ''' <summary>
        ''' Message-level form of UpdateFundVeto. Its request field is v_DTFundVeto rather than the
        ''' DT or v_DT used by the other updates.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_UpdateFundVeto(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateFundVetoRequest) As PelnoVik.RS_CALSAVOEquity.UpdateFundVetoResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.UpdateFundVeto
            Return MyBase.Channel.UpdateFundVeto(request)
        End Function
        
        ''' <summary>
        ''' Row states travel with the table as described on Update_Limit_FundGrpCalsavo; nothing comes
        ''' back.
        ''' </summary>
        Public Sub UpdateFundVeto(ByVal v_DTFundVeto As dsCALSAVOCompliance._VetoFundDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.UpdateFundVetoRequest = New PelnoVik.RS_CALSAVOEquity.UpdateFundVetoRequest()
            inValue.v_DTFundVeto = v_DTFundVeto
            ' Only _VetoFundDataTable is accepted, so tables from GetVetoByCriteria or from the
            ' stock veto lookups cannot be sent here.
            CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).UpdateFundVeto(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level form of UpdateStockVeto, whose request carries the table in v_DTStockVeto.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_UpdateStockVeto(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateStockVetoRequest) As PelnoVik.RS_CALSAVOEquity.UpdateStockVetoResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.UpdateStockVeto
            Return MyBase.Channel.UpdateStockVeto(request)
        End Function
        
        ''' <summary>
        ''' Row states travel with the table as described on Update_Limit_FundGrpCalsavo; nothing comes
        ''' back.
        ''' </summary>
        Public Sub UpdateStockVeto(ByVal v_DTStockVeto As dsCALSAVOCompliance._VetoStockDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.UpdateStockVetoRequest = New PelnoVik.RS_CALSAVOEquity.UpdateStockVetoRequest()
            inValue.v_DTStockVeto = v_DTStockVeto
            ' Tables from GetVetoStockbyCriteria or GetVetoStockByStockCode can be edited and sent
            ' here. Their row states are left as they were after the call.
            CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).UpdateStockVeto(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level form of GetVetoStockByStockCode, prefixed under the one-argument rule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_GetVetoStockByStockCode(ByVal request As PelnoVik.RS_CALSAVOEquity.GetVetoStockByStockCodeRequest) As PelnoVik.RS_CALSAVOEquity.GetVetoStockByStockCodeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.GetVetoStockByStockCode
            Return MyBase.Channel.GetVetoStockByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the same type as GetVetoStockbyCriteria, so rows from either can be edited and
        ''' sent back through UpdateStockVeto.
        ''' </summary>
        Public Function GetVetoStockByStockCode(ByVal v_strStockCode As String) As dsCALSAVOCompliance._VetoStockDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetVetoStockByStockCodeRequest = New PelnoVik.RS_CALSAVOEquity.GetVetoStockByStockCodeRequest()
            ' The stock code goes in v_strStockCode, with the v_str prefix, while the criteria
            ' lookups use v_sKey and v_sValue.
            inValue.v_strStockCode = v_strStockCode
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetVetoStockByStockCodeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).GetVetoStockByStockCode(inValue)
            Return retVal.GetVetoStockByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Message-level form of Get_Limit_TransactionLimit; the wrapper takes nothing, so they
        ''' share a name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_TransactionLimit(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_TransactionLimitRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_TransactionLimitResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_TransactionLimit
            Return MyBase.Channel.Get_Limit_TransactionLimit(request)
        End Function
        
        ''' <summary>
        ''' No arguments; returns the table type that Update_Limit_TransactionLimit takes.
        ''' </summary>
        Public Function Get_Limit_TransactionLimit() As dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_TransactionLimitRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_TransactionLimitRequest()
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_TransactionLimitResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_TransactionLimit(inValue)
            ' No filter is sent. The narrower user, asset class, check level and type lookups
            ' below return this same table type.
            Return retVal.Get_Limit_TransactionLimitResult
        End Function
        
        ''' <summary>
        ''' Message-level form of Get_Limit_TransactionLimit_User, prefixed because the wrapper
        ''' takes only the user ID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_Get_Limit_TransactionLimit_User(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_TransactionLimit_UserRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_TransactionLimit_UserResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_TransactionLimit_User
            Return MyBase.Channel.Get_Limit_TransactionLimit_User(request)
        End Function
        
        ''' <summary>
        ''' Same table type as Get_Limit_TransactionLimit and Update_Limit_TransactionLimit.
        ''' </summary>
        Public Function Get_Limit_TransactionLimit_User(ByVal v_sUserID As String) As dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_TransactionLimit_UserRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_TransactionLimit_UserRequest()
            ' The user ID travels as v_sUserID. The same field name recurs on the asset class,
            ' check level and type requests, each a class of its own.
            inValue.v_sUserID = v_sUserID
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_TransactionLimit_UserResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_TransactionLimit_User(inValue)
            Return retVal.Get_Limit_TransactionLimit_UserResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the user and compliance asset class lookup, sharing the name of
        ''' its two-argument wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_TransactionLimit_UserComplianceAssetClass(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_TransactionLimit_UserComplianceAssetClassRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_TransactionLimit_UserComplianceAssetClassResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_TransactionLimit_UserComplianceAssetClass
            Return MyBase.Channel.Get_Limit_TransactionLimit_UserComplianceAssetClass(request)
        End Function
        
        ''' <summary>
        ''' Narrows Get_Limit_TransactionLimit_User by compliance asset class. The result is the
        ''' same table type, so it can feed Update_Limit_TransactionLimit.
        ''' </summary>
        Public Function Get_Limit_TransactionLimit_UserComplianceAssetClass(ByVal v_sUserID As String, ByVal v_sComplianceAssetClass As String) As dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_TransactionLimit_UserComplianceAssetClassRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_TransactionLimit_UserComplianceAssetClassRequest()
            ' User ID first and asset class second, in both parameter and field order. Both are
            ' strings, so a swap compiles and asks for the wrong user.
            inValue.v_sUserID = v_sUserID
            inValue.v_sComplianceAssetClass = v_sComplianceAssetClass
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_TransactionLimit_UserComplianceAssetClassResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_TransactionLimit_UserComplianceAssetClass(inValue)
            Return retVal.Get_Limit_TransactionLimit_UserComplianceAssetClassResult
        End Function
        
        ''' <summary>
        ''' Message-level form of Update_Limit_TransactionLimit; its request field is v_DT.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_Update_Limit_TransactionLimit(ByVal request As PelnoVik.RS_CALSAVOEquity.Update_Limit_TransactionLimitRequest) As PelnoVik.RS_CALSAVOEquity.Update_Limit_TransactionLimitResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Update_Limit_TransactionLimit
            Return MyBase.Channel.Update_Limit_TransactionLimit(request)
        End Function
        
        ''' <summary>
        ''' Row states travel with the table as described on Update_Limit_FundGrpCalsavo. A fault
        ''' surfaces as an exception, since the response is dropped.
        ''' </summary>
        Public Sub Update_Limit_TransactionLimit(ByVal v_DT As dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Update_Limit_TransactionLimitRequest = New PelnoVik.RS_CALSAVOEquity.Update_Limit_TransactionLimitRequest()
            inValue.v_DT = v_DT
            ' DT's row states are untouched after the call, as with the other updates, so accept
            ' them once this returns.
            CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Update_Limit_TransactionLimit(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level form of the check level lookup, sharing its name with the three-argument
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevel(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevel
            Return MyBase.Channel.Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevel(request)
        End Function
        
        ''' <summary>
        ''' v_iCheckLevel is an Integer, so it can never be Nothing; 0 is sent as 0. The two strings
        ''' go before it in the order user ID, compliance asset class.
        ''' </summary>
        Public Function Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevel(ByVal v_sUserID As String, ByVal v_sComplianceAssetClass As String, ByVal v_iCheckLevel As Integer) As dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelRequest()
            inValue.v_sUserID = v_sUserID
            inValue.v_sComplianceAssetClass = v_sComplianceAssetClass
            ' No range check is made here. A negative level such as -1 goes to the service exactly
            ' as passed.
            inValue.v_iCheckLevel = v_iCheckLevel
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevel(inValue)
            Return retVal.Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the type lookup, sharing its name with the three-string wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_TransactionLimit_UserComplianceAssetClassType(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_TransactionLimit_UserComplianceAssetClassTypeRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_TransactionLimit_UserComplianceAssetClassTypeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_TransactionLimit_UserComplianceAssetClassType
            Return MyBase.Channel.Get_Limit_TransactionLimit_UserComplianceAssetClassType(request)
        End Function
        
        ''' <summary>
        ''' Three strings in the order user ID, compliance asset class, type; a swap among them
        ''' compiles and sends a wrong query.
        ''' </summary>
        Public Function Get_Limit_TransactionLimit_UserComplianceAssetClassType(ByVal v_sUserID As String, ByVal v_sComplianceAssetClass As String, ByVal v_sType As String) As dsCALSAVOCompliance._Limit_TransactionLimitCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_TransactionLimit_UserComplianceAssetClassTypeRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_TransactionLimit_UserComplianceAssetClassTypeRequest()
            inValue.v_sUserID = v_sUserID
            inValue.v_sComplianceAssetClass = v_sComplianceAssetClass
            ' v_sType is the only field this request adds to the asset class request, so this call
            ' narrows Get_Limit_TransactionLimit_UserComplianceAssetClass by one more string.
            inValue.v_sType = v_sType
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_TransactionLimit_UserComplianceAssetClassTypeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_TransactionLimit_UserComplianceAssetClassType(inValue)
            Return retVal.Get_Limit_TransactionLimit_UserComplianceAssetClassTypeResult
        End Function
        
        ''' <summary>
        ''' Message-level form of CheckDealerLimitByUser, prefixed under the one-argument rule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_CheckDealerLimitByUser(ByVal request As PelnoVik.RS_CALSAVOEquity.CheckDealerLimitByUserRequest) As PelnoVik.RS_CALSAVOEquity.CheckDealerLimitByUserResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.CheckDealerLimitByUser
            Return MyBase.Channel.CheckDealerLimitByUser(request)
        End Function
        
        ''' <summary>
        ''' The Boolean comes straight from the service response. A failed call throws rather than
        ''' returning False, so False only ever means the service answered False.
        ''' </summary>
        Public Function CheckDealerLimitByUser(ByVal v_sUser As String) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOEquity.CheckDealerLimitByUserRequest = New PelnoVik.RS_CALSAVOEquity.CheckDealerLimitByUserRequest()
            ' The field is v_sUser, not v_sUserID as on the transaction limit requests, so code
            ' copied between the two must change the name.
            inValue.v_sUser = v_sUser
            Dim retVal As PelnoVik.RS_CALSAVOEquity.CheckDealerLimitByUserResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).CheckDealerLimitByUser(inValue)
            ' The Boolean goes back as the response holds it. Nothing is cached, so each call asks
            ' the service again.
            Return retVal.CheckDealerLimitByUserResult
        End Function
        
        ''' <summary>
        ''' Message-level form of Get_Limit_PriceLimit, sharing its name with the argument-free
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_PriceLimit(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_PriceLimitRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_PriceLimitResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_PriceLimit
            Return MyBase.Channel.Get_Limit_PriceLimit(request)
        End Function
        
        ''' <summary>
        ''' Sends no filter. Get_Limit_PriceLimitByStockCode narrows the same table type to one
        ''' stock code, and both feed Update_Limit_PriceLimit.
        ''' </summary>
        Public Function Get_Limit_PriceLimit() As dsCALSAVOCompliance._Limit_PriceLimitCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_PriceLimitRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_PriceLimitRequest()
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_PriceLimitResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_PriceLimit(inValue)
            Return retVal.Get_Limit_PriceLimitResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the price limit lookup by stock code, prefixed under the
        ''' one-argument rule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_Get_Limit_PriceLimitByStockCode(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_PriceLimitByStockCodeRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_PriceLimitByStockCodeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_PriceLimitByStockCode
            Return MyBase.Channel.Get_Limit_PriceLimitByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Same table type as Get_Limit_PriceLimit and Update_Limit_PriceLimit.
        ''' </summary>
        Public Function Get_Limit_PriceLimitByStockCode(ByVal v_sStockCode As String) As dsCALSAVOCompliance._Limit_PriceLimitCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_PriceLimitByStockCodeRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_PriceLimitByStockCodeRequest()
            ' Stored as v_sStockCode, with the v_s prefix, unlike v_strStockCode on the stock
            ' attribute and stock veto requests.
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_PriceLimitByStockCodeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_PriceLimitByStockCode(inValue)
            Return retVal.Get_Limit_PriceLimitByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Message-level form of Update_Limit_PriceLimit.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_Update_Limit_PriceLimit(ByVal request As PelnoVik.RS_CALSAVOEquity.Update_Limit_PriceLimitRequest) As PelnoVik.RS_CALSAVOEquity.Update_Limit_PriceLimitResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Update_Limit_PriceLimit
            Return MyBase.Channel.Update_Limit_PriceLimit(request)
        End Function
        
        ''' <summary>
        ''' Row states travel with the table as described on Update_Limit_FundGrpCalsavo; nothing comes
        ''' back.
        ''' </summary>
        Public Sub Update_Limit_PriceLimit(ByVal v_DT As dsCALSAVOCompliance._Limit_PriceLimitCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Update_Limit_PriceLimitRequest = New PelnoVik.RS_CALSAVOEquity.Update_Limit_PriceLimitRequest()
            inValue.v_DT = v_DT
            ' After a successful call the table still holds its changes, because nothing here
            ' accepts them.
            CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Update_Limit_PriceLimit(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level form of the three-filter approval limit lookup, sharing its name with its
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_ApprovalLimitByUser_CAClass_Company(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_ApprovalLimitByUser_CAClass_CompanyRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_ApprovalLimitByUser_CAClass_CompanyResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_ApprovalLimitByUser_CAClass_Company
            Return MyBase.Channel.Get_Limit_ApprovalLimitByUser_CAClass_Company(request)
        End Function
        
        ''' <summary>
        ''' The three approval limit lookups narrow step by step: user, then user and CAClass, then
        ''' user, CAClass and company ID. All return the type Update_Limit_ApprovalLimit accepts.
        ''' </summary>
        Public Function Get_Limit_ApprovalLimitByUser_CAClass_Company(ByVal v_sUserID As String, ByVal v_sCAClass As String, ByVal v_sCompanyID As String) As dsCALSAVOCompliance._Limit_ApprovalLimitCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_ApprovalLimitByUser_CAClass_CompanyRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_ApprovalLimitByUser_CAClass_CompanyRequest()
            inValue.v_sUserID = v_sUserID
            ' Fields are filled in parameter order: user ID, CAClass, company ID. Swapping the
            ' last two compiles and sends the CAClass value as the company.
            inValue.v_sCAClass = v_sCAClass
            inValue.v_sCompanyID = v_sCompanyID
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_ApprovalLimitByUser_CAClass_CompanyResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_ApprovalLimitByUser_CAClass_Company(inValue)
            Return retVal.Get_Limit_ApprovalLimitByUser_CAClass_CompanyResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the two-filter approval limit lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_ApprovalLimitByUser_CAClass(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_ApprovalLimitByUser_CAClassRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_ApprovalLimitByUser_CAClassResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_ApprovalLimitByUser_CAClass
            Return MyBase.Channel.Get_Limit_ApprovalLimitByUser_CAClass(request)
        End Function
        
        ''' <summary>
        ''' Same table type as Get_Limit_ApprovalLimitByUser; the CAClass string goes second.
        ''' </summary>
        Public Function Get_Limit_ApprovalLimitByUser_CAClass(ByVal v_sUserID As String, ByVal v_sCAClass As String) As dsCALSAVOCompliance._Limit_ApprovalLimitCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_ApprovalLimitByUser_CAClassRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_ApprovalLimitByUser_CAClassRequest()
            ' The same user and CAClass fields as the three-filter request, with no company ID
            ' set.
            inValue.v_sUserID = v_sUserID
            inValue.v_sCAClass = v_sCAClass
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_ApprovalLimitByUser_CAClassResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_ApprovalLimitByUser_CAClass(inValue)
            Return retVal.Get_Limit_ApprovalLimitByUser_CAClassResult
        End Function
        
        ''' <summary>
        ''' Message-level form of Get_Limit_ApprovalLimitByUser, prefixed because it takes only the
        ''' user ID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_Get_Limit_ApprovalLimitByUser(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_ApprovalLimitByUserRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_ApprovalLimitByUserResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_ApprovalLimitByUser
            Return MyBase.Channel.Get_Limit_ApprovalLimitByUser(request)
        End Function
        
        ''' <summary>
        ''' Broadest of the three approval limit lookups; same table type.
        ''' </summary>
        Public Function Get_Limit_ApprovalLimitByUser(ByVal v_sUserID As String) As dsCALSAVOCompliance._Limit_ApprovalLimitCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_ApprovalLimitByUserRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_ApprovalLimitByUserRequest()
            ' Only the user ID is sent. For a narrower result, call one of the two lookups above.
            inValue.v_sUserID = v_sUserID
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_ApprovalLimitByUserResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_ApprovalLimitByUser(inValue)
            Return retVal.Get_Limit_ApprovalLimitByUserResult
        End Function
        
        ''' <summary>
        ''' Message-level form of Update_Limit_ApprovalLimit.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_Update_Limit_ApprovalLimit(ByVal request As PelnoVik.RS_CALSAVOEquity.Update_Limit_ApprovalLimitRequest) As PelnoVik.RS_CALSAVOEquity.Update_Limit_ApprovalLimitResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Update_Limit_ApprovalLimit
            Return MyBase.Channel.Update_Limit_ApprovalLimit(request)
        End Function
        
        ''' <summary>
        ''' Row states travel with the table as described on Update_Limit_FundGrpCalsavo; nothing comes
        ''' back.
        ''' </summary>
        Public Sub Update_Limit_ApprovalLimit(ByVal v_DT As dsCALSAVOCompliance._Limit_ApprovalLimitCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Update_Limit_ApprovalLimitRequest = New PelnoVik.RS_CALSAVOEquity.Update_Limit_ApprovalLimitRequest()
            inValue.v_DT = v_DT
            ' Any of the three approval limit lookups supplies a table this accepts. Its row
            ' states stay as they were after the call.
            CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Update_Limit_ApprovalLimit(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level form of Get_Limit_TenorLimit.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_TenorLimit(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_TenorLimitRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_TenorLimitResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_TenorLimit
            Return MyBase.Channel.Get_Limit_TenorLimit(request)
        End Function
        
        ''' <summary>
        ''' Fetches tenor limits with no filter. Get_Limit_TenorLimitByFund and
        ''' Get_Limit_TenorLimitByFund_ProductType return the same table type, and any of the three
        ''' can feed Update_Limit_TenorLimit.
        ''' </summary>
        Public Function Get_Limit_TenorLimit() As dsCALSAVOCompliance._Limit_TenorLimitCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_TenorLimitRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_TenorLimitRequest()
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_TenorLimitResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_TenorLimit(inValue)
            Return retVal.Get_Limit_TenorLimitResult
        End Function
        
        ''' <summary>
        ''' Message-level form of Update_Limit_TenorLimit.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_Update_Limit_TenorLimit(ByVal request As PelnoVik.RS_CALSAVOEquity.Update_Limit_TenorLimitRequest) As PelnoVik.RS_CALSAVOEquity.Update_Limit_TenorLimitResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Update_Limit_TenorLimit
            Return MyBase.Channel.Update_Limit_TenorLimit(request)
        End Function
        
        ''' <summary>
        ''' Row states travel with the table as described on Update_Limit_FundGrpCalsavo; nothing comes
        ''' back.
        ''' </summary>
        Public Sub Update_Limit_TenorLimit(ByVal v_DT As dsCALSAVOCompliance._Limit_TenorLimitCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Update_Limit_TenorLimitRequest = New PelnoVik.RS_CALSAVOEquity.Update_Limit_TenorLimitRequest()
            inValue.v_DT = v_DT
            ' DT's rows stay marked as changed after the call; accept them locally once this
            ' returns without an exception.
            CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Update_Limit_TenorLimit(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level form of the fund and product type lookup, sharing its name with the
        ''' two-string wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_TenorLimitByFund_ProductType(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_TenorLimitByFund_ProductTypeRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_TenorLimitByFund_ProductTypeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_TenorLimitByFund_ProductType
            Return MyBase.Channel.Get_Limit_TenorLimitByFund_ProductType(request)
        End Function
        
        ''' <summary>
        ''' Fund code first, product type second; both are strings. Same table type as
        ''' Update_Limit_TenorLimit.
        ''' </summary>
        Public Function Get_Limit_TenorLimitByFund_ProductType(ByVal v_sFundCode As String, ByVal v_sProductType As String) As dsCALSAVOCompliance._Limit_TenorLimitCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_TenorLimitByFund_ProductTypeRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_TenorLimitByFund_ProductTypeRequest()
            inValue.v_sFundCode = v_sFundCode
            ' Leaving the product type as Nothing still sends both fields. To ask by fund alone,
            ' Get_Limit_TenorLimitByFund is the member that sets only the fund code.
            inValue.v_sProductType = v_sProductType
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_TenorLimitByFund_ProductTypeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_TenorLimitByFund_ProductType(inValue)
            Return retVal.Get_Limit_TenorLimitByFund_ProductTypeResult
        End Function
        
        ''' <summary>
        ''' Message-level form of Get_Limit_TenorLimitByFund, prefixed under the one-argument rule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_Get_Limit_TenorLimitByFund(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_TenorLimitByFundRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_TenorLimitByFundResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_TenorLimitByFund
            Return MyBase.Channel.Get_Limit_TenorLimitByFund(request)
        End Function
        
        ''' <summary>
        ''' Same table type as Get_Limit_TenorLimit.
        ''' </summary>
        Public Function Get_Limit_TenorLimitByFund(ByVal v_sFundCode As String) As dsCALSAVOCompliance._Limit_TenorLimitCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_TenorLimitByFundRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_TenorLimitByFundRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_TenorLimitByFundResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_TenorLimitByFund(inValue)
            Return retVal.Get_Limit_TenorLimitByFundResult
        End Function
        
        ''' <summary>
        ''' Message-level form of Get_Limit_EmailAlertListCalsavo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_EmailAlertListCalsavo(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_EmailAlertListCalsavoRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_EmailAlertListCalsavoResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_EmailAlertListCalsavo
            Return MyBase.Channel.Get_Limit_EmailAlertListCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends no filter. The ByAlertType and ByEmail lookups narrow the same table type, and all
        ''' three feed Update_Limit_EmailAlertListCalsavo.
        ''' </summary>
        Public Function Get_Limit_EmailAlertListCalsavo() As dsCALSAVOCompliance._Limit_EmailAlertListCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_EmailAlertListCalsavoRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_EmailAlertListCalsavoRequest()
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_EmailAlertListCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_EmailAlertListCalsavo(inValue)
            Return retVal.Get_Limit_EmailAlertListCalsavoResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the alert type lookup, prefixed under the one-argument rule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_Get_Limit_EmailAlertListCalsavoByAlertType(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_EmailAlertListCalsavoByAlertTypeRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_EmailAlertListCalsavoByAlertTypeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_EmailAlertListCalsavoByAlertType
            Return MyBase.Channel.Get_Limit_EmailAlertListCalsavoByAlertType(request)
        End Function
        
        ''' <summary>
        ''' Same table type as Get_Limit_EmailAlertListCalsavo.
        ''' </summary>
        Public Function Get_Limit_EmailAlertListCalsavoByAlertType(ByVal v_sAlertType As String) As dsCALSAVOCompliance._Limit_EmailAlertListCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_EmailAlertListCalsavoByAlertTypeRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_EmailAlertListCalsavoByAlertTypeRequest()
            ' The alert type goes in v_sAlertType. The ByEmail request has a field with the same
            ' name, set second there.
            inValue.v_sAlertType = v_sAlertType
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_EmailAlertListCalsavoByAlertTypeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_EmailAlertListCalsavoByAlertType(inValue)
            Return retVal.Get_Limit_EmailAlertListCalsavoByAlertTypeResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the email lookup, sharing its name with the two-string wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_EmailAlertListCalsavoByEmail(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_EmailAlertListCalsavoByEmailRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_EmailAlertListCalsavoByEmailResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_EmailAlertListCalsavoByEmail
            Return MyBase.Channel.Get_Limit_EmailAlertListCalsavoByEmail(request)
        End Function
        
        ''' <summary>
        ''' Email first, alert type second; both are strings, so swapping them compiles silently.
        ''' Same table type as Update_Limit_EmailAlertListCalsavo.
        ''' </summary>
        Public Function Get_Limit_EmailAlertListCalsavoByEmail(ByVal v_sEmail As String, ByVal v_sAlertType As String) As dsCALSAVOCompliance._Limit_EmailAlertListCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_EmailAlertListCalsavoByEmailRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_EmailAlertListCalsavoByEmailRequest()
            ' The email string is stored as given, and nothing here checks its format.
            inValue.v_sEmail = v_sEmail
            inValue.v_sAlertType = v_sAlertType
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_EmailAlertListCalsavoByEmailResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_EmailAlertListCalsavoByEmail(inValue)
            Return retVal.Get_Limit_EmailAlertListCalsavoByEmailResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the email alert list update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_Update_Limit_EmailAlertListCalsavo(ByVal request As PelnoVik.RS_CALSAVOEquity.Update_Limit_EmailAlertListCalsavoRequest) As PelnoVik.RS_CALSAVOEquity.Update_Limit_EmailAlertListCalsavoResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Update_Limit_EmailAlertListCalsavo
            Return MyBase.Channel.Update_Limit_EmailAlertListCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Row states travel with the table as described on Update_Limit_FundGrpCalsavo; nothing comes
        ''' back.
        ''' </summary>
        Public Sub Update_Limit_EmailAlertListCalsavo(ByVal v_DT As dsCALSAVOCompliance._Limit_EmailAlertListCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Update_Limit_EmailAlertListCalsavoRequest = New PelnoVik.RS_CALSAVOEquity.Update_Limit_EmailAlertListCalsavoRequest()
            inValue.v_DT = v_DT
            ' Rows from any of the three alert list lookups can be sent. Their changes stay marked
            ' after the call.
            CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Update_Limit_EmailAlertListCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level form of GetaaDORDAVIOThresholdTierCalsavo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaDORDAVIOThresholdTierCalsavo(ByVal request As PelnoVik.RS_CALSAVOEquity.GetaaDORDAVIOThresholdTierCalsavoRequest) As PelnoVik.RS_CALSAVOEquity.GetaaDORDAVIOThresholdTierCalsavoResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.GetaaDORDAVIOThresholdTierCalsavo
            Return MyBase.Channel.GetaaDORDAVIOThresholdTierCalsavo(request)
        End Function
        
        ''' <summary>
        ''' The table type, aaDORDAVIOThresholdTierCalsavoDataTable, has no leading underscore,
        ''' unlike the _Limit tables. The three tier lookups return it, and
        ''' UpdateaaDORDAVIOThresholdTierCalsavo takes it.
        ''' </summary>
        Public Function GetaaDORDAVIOThresholdTierCalsavo() As dsCALSAVOCompliance.aaDORDAVIOThresholdTierCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetaaDORDAVIOThresholdTierCalsavoRequest = New PelnoVik.RS_CALSAVOEquity.GetaaDORDAVIOThresholdTierCalsavoRequest()
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetaaDORDAVIOThresholdTierCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).GetaaDORDAVIOThresholdTierCalsavo(inValue)
            Return retVal.GetaaDORDAVIOThresholdTierCalsavoResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the tier ID lookup, prefixed under the one-argument rule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_GetaaDORDAVIOThresholdTierCalsavoByTierID(ByVal request As PelnoVik.RS_CALSAVOEquity.GetaaDORDAVIOThresholdTierCalsavoByTierIDRequest) As PelnoVik.RS_CALSAVOEquity.GetaaDORDAVIOThresholdTierCalsavoByTierIDResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.GetaaDORDAVIOThresholdTierCalsavoByTierID
            Return MyBase.Channel.GetaaDORDAVIOThresholdTierCalsavoByTierID(request)
        End Function
        
        ''' <summary>
        ''' The tier ID goes out as a String, so numeric IDs must be formatted by the caller. Same
        ''' table type as UpdateaaDORDAVIOThresholdTierCalsavo.
        ''' </summary>
        Public Function GetaaDORDAVIOThresholdTierCalsavoByTierID(ByVal v_sTierID As String) As dsCALSAVOCompliance.aaDORDAVIOThresholdTierCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetaaDORDAVIOThresholdTierCalsavoByTierIDRequest = New PelnoVik.RS_CALSAVOEquity.GetaaDORDAVIOThresholdTierCalsavoByTierIDRequest()
            ' For an Integer ID of 7, pass "7". A string such as "007" is sent exactly as written,
            ' and whether it matches is up to the service.
            inValue.v_sTierID = v_sTierID
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetaaDORDAVIOThresholdTierCalsavoByTierIDResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).GetaaDORDAVIOThresholdTierCalsavoByTierID(inValue)
            Return retVal.GetaaDORDAVIOThresholdTierCalsavoByTierIDResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the active-no-trigger tier lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaDORDAVIOThresholdTierCalsavoByActiveNoTrigger(ByVal request As PelnoVik.RS_CALSAVOEquity.GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerRequest) As PelnoVik.RS_CALSAVOEquity.GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.GetaaDORDAVIOThresholdTierCalsavoByActiveNoTrigger
            Return MyBase.Channel.GetaaDORDAVIOThresholdTierCalsavoByActiveNoTrigger(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments; any filtering happens in the service. Same table type as
        ''' GetaaDORDAVIOThresholdTierCalsavo.
        ''' </summary>
        Public Function GetaaDORDAVIOThresholdTierCalsavoByActiveNoTrigger() As dsCALSAVOCompliance.aaDORDAVIOThresholdTierCalsavoDataTable
            ' Nothing is set on the request, so the two argument-free tier lookups differ only in
            ' which operation the service runs.
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerRequest = New PelnoVik.RS_CALSAVOEquity.GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerRequest()
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).GetaaDORDAVIOThresholdTierCalsavoByActiveNoTrigger(inValue)
            Return retVal.GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the tier update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_UpdateaaDORDAVIOThresholdTierCalsavo(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateaaDORDAVIOThresholdTierCalsavoRequest) As PelnoVik.RS_CALSAVOEquity.UpdateaaDORDAVIOThresholdTierCalsavoResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.UpdateaaDORDAVIOThresholdTierCalsavo
            Return MyBase.Channel.UpdateaaDORDAVIOThresholdTierCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Row states travel with the table as described on Update_Limit_FundGrpCalsavo; nothing comes
        ''' back.
        ''' </summary>
        Public Sub UpdateaaDORDAVIOThresholdTierCalsavo(ByVal v_DT As dsCALSAVOCompliance.aaDORDAVIOThresholdTierCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.UpdateaaDORDAVIOThresholdTierCalsavoRequest = New PelnoVik.RS_CALSAVOEquity.UpdateaaDORDAVIOThresholdTierCalsavoRequest()
            inValue.v_DT = v_DT
            ' v_DT is sent as given, and its row states stay as they were afterwards.
            CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).UpdateaaDORDAVIOThresholdTierCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level form of Get_Limit_DelegationHstByID, prefixed under the one-argument rule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_Get_Limit_DelegationHstByID(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByIDRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByIDResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_DelegationHstByID
            Return MyBase.Channel.Get_Limit_DelegationHstByID(request)
        End Function
        
        ''' <summary>
        ''' Same table type as Update_Limit_DelegationHst takes. The ID is a String, so numeric IDs
        ''' must be formatted by the caller.
        ''' </summary>
        Public Function Get_Limit_DelegationHstByID(ByVal v_sID As String) As DsProRskMo._Limit_DelegationHstDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByIDRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByIDRequest()
            ' The ID is sent as text in v_sID, so an Integer 42 must be passed as "42".
            inValue.v_sID = v_sID
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByIDResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_DelegationHstByID(inValue)
            ' The table type belongs to DsProRskMo, not dsCALSAVOCompliance, although the call
            ' goes through the same service.
            Return retVal.Get_Limit_DelegationHstByIDResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the existing-record check, sharing its name with the six-argument
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_DelegationHstByExistRecordCheck(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByExistRecordCheckRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByExistRecordCheckResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_DelegationHstByExistRecordCheck
            Return MyBase.Channel.Get_Limit_DelegationHstByExistRecordCheck(request)
        End Function
        
        ''' <summary>
        ''' Six arguments, five of them strings. Passing them in the wrong order still compiles and
        ''' sends a wrong query, so keep from-user, to-user, type, CAClass, date and company ID in
        ''' this order. The Date is sent with its Kind: a Local value carries the client's UTC
        ''' offset and an Unspecified one carries none. The same calendar date can therefore be read
        ''' differently by a server in another time zone.
        ''' </summary>
        Public Function Get_Limit_DelegationHstByExistRecordCheck(ByVal v_sFromUser As String, ByVal v_sToUser As String, ByVal v_sType As String, ByVal v_sCAClass As String, ByVal v_dtCheckDate As Date, ByVal v_sCompanyID As String) As DsProRskMo._Limit_DelegationHstDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByExistRecordCheckRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByExistRecordCheckRequest()
            inValue.v_sFromUser = v_sFromUser
            inValue.v_sToUser = v_sToUser
            inValue.v_sType = v_sType
            inValue.v_sCAClass = v_sCAClass
            ' As a worked example of the Kind note, midnight with Kind Local on a client at UTC+8
            ' is the same instant as 16:00 of the previous day in UTC, so a server that compares
            ' in UTC can land on the prior day.
            inValue.v_dtCheckDate = v_dtCheckDate
            inValue.v_sCompanyID = v_sCompanyID
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByExistRecordCheckResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_DelegationHstByExistRecordCheck(inValue)
            Return retVal.Get_Limit_DelegationHstByExistRecordCheckResult
        End Function
        
        ''' <summary>
        ''' Message-level form of Get_Limit_DelegationHstByDELUser.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_DelegationHstByDELUser(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByDELUserRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByDELUserResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_DelegationHstByDELUser
            Return MyBase.Channel.Get_Limit_DelegationHstByDELUser(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type that Update_Limit_DelegationHst accepts. Note the argument
        ''' order: user, date, then type. The Date travels with its Kind, as noted on
        ''' Get_Limit_DelegationHstByExistRecordCheck.
        ''' </summary>
        Public Function Get_Limit_DelegationHstByDELUser(ByVal v_sFromUser As String, ByVal v_dtBizDate As Date, ByVal v_sType As String) As DsProRskMo._Limit_DelegationHstDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByDELUserRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByDELUserRequest()
            inValue.v_sFromUser = v_sFromUser
            ' The Date sits between the two strings in both the parameters and the fields. A call
            ' written as user, type, date will not compile, because Option Strict does not let a
            ' String turn into a Date silently.
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_sType = v_sType
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByDELUserResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_DelegationHstByDELUser(inValue)
            Return retVal.Get_Limit_DelegationHstByDELUserResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the start-date lookup that returns a Double.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_DelegationHstByRecUserCAClassCompanyStartDate(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDate
            Return MyBase.Channel.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDate(request)
        End Function
        
        ''' <summary>
        ''' Unlike the other delegation lookups, this returns a single Double and not a table. The
        ''' three strings go out in the order user, CAClass, company. A swap among them still
        ''' compiles, so argument order has to be kept by hand.
        ''' </summary>
        Public Function Get_Limit_DelegationHstByRecUserCAClassCompanyStartDate(ByVal v_sToUser As String, ByVal v_sCAClass As String, ByVal v_sCompany As String, ByVal v_dtStartDate As Date) As Double
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateRequest()
            ' The first field is v_sToUser, while
            ' Get_Limit_DelegationHstByFromUserCAClassCompanyDate sends v_sFromUser in the same
            ' place. Both take a String first, so passing a from-user here compiles and queries by
            ' ToUser instead.
            inValue.v_sToUser = v_sToUser
            inValue.v_sCAClass = v_sCAClass
            inValue.v_sCompany = v_sCompany
            inValue.v_dtStartDate = v_dtStartDate
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_DelegationHstByRecUserCAClassCompanyStartDate(inValue)
            ' The Double is returned as sent, with no rounding here, so a value such as 1000000.5
            ' keeps its fraction.
            Return retVal.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the CAClass-and-date lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_DelegationHstByRecUserCAClassDate(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByRecUserCAClassDateRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByRecUserCAClassDateResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_DelegationHstByRecUserCAClassDate
            Return MyBase.Channel.Get_Limit_DelegationHstByRecUserCAClassDate(request)
        End Function
        
        ''' <summary>
        ''' Returns DsProRskMo._Limit_DelegationHst_UserDataTable, a different type from the other
        ''' delegation lookups. Update_Limit_DelegationHst does not accept its rows. The Date
        ''' travels with its Kind, as noted on Get_Limit_DelegationHstByExistRecordCheck.
        ''' </summary>
        Public Function Get_Limit_DelegationHstByRecUserCAClassDate(ByVal v_sToUser As String, ByVal v_sCAClass As String, ByVal v_dtDate As Date) As DsProRskMo._Limit_DelegationHst_UserDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByRecUserCAClassDateRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByRecUserCAClassDateRequest()
            ' Sends v_sToUser and v_sCAClass but no company, unlike the start-date lookup, which
            ' also takes v_sCompany.
            inValue.v_sToUser = v_sToUser
            inValue.v_sCAClass = v_sCAClass
            inValue.v_dtDate = v_dtDate
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByRecUserCAClassDateResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_DelegationHstByRecUserCAClassDate(inValue)
            Return retVal.Get_Limit_DelegationHstByRecUserCAClassDateResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the lookup that returns a Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_Limit_DelegationHstByFromUserCAClassCompanyDate(ByVal request As PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByFromUserCAClassCompanyDateRequest) As PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByFromUserCAClassCompanyDateResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Get_Limit_DelegationHstByFromUserCAClassCompanyDate
            Return MyBase.Channel.Get_Limit_DelegationHstByFromUserCAClassCompanyDate(request)
        End Function
        
        ''' <summary>
        ''' Returns the service's Boolean rather than a table. As with CheckDealerLimitByUser, a
        ''' failed call throws, so False is always an answer from the service. The four arguments go
        ''' out in the order user, CAClass, company, start date; the three strings can be swapped
        ''' without a compile error.
        ''' </summary>
        Public Function Get_Limit_DelegationHstByFromUserCAClassCompanyDate(ByVal v_sFromUser As String, ByVal v_sCAClass As String, ByVal v_sCompany As String, ByVal v_dtStartDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByFromUserCAClassCompanyDateRequest = New PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByFromUserCAClassCompanyDateRequest()
            ' Apart from the result type, the only difference from the Double-returning lookup's
            ' request is v_sFromUser in place of v_sToUser. Both requests carry v_sCAClass,
            ' v_sCompany and v_dtStartDate.
            inValue.v_sFromUser = v_sFromUser
            inValue.v_sCAClass = v_sCAClass
            inValue.v_sCompany = v_sCompany
            inValue.v_dtStartDate = v_dtStartDate
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get_Limit_DelegationHstByFromUserCAClassCompanyDateResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Get_Limit_DelegationHstByFromUserCAClassCompanyDate(inValue)
            Return retVal.Get_Limit_DelegationHstByFromUserCAClassCompanyDateResult
        End Function
        
        ''' <summary>
        ''' Message-level form of Update_Limit_DelegationHst.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_Update_Limit_DelegationHst(ByVal request As PelnoVik.RS_CALSAVOEquity.Update_Limit_DelegationHstRequest) As PelnoVik.RS_CALSAVOEquity.Update_Limit_DelegationHstResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.Update_Limit_DelegationHst
            Return MyBase.Channel.Update_Limit_DelegationHst(request)
        End Function
        
        ''' <summary>
        ''' Takes the DsProRskMo delegation table, not a dsCALSAVOCompliance one. Row states travel with
        ''' it as described on Update_Limit_FundGrpCalsavo, and nothing comes back.
        ''' </summary>
        Public Sub Update_Limit_DelegationHst(ByVal v_DT As DsProRskMo._Limit_DelegationHstDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Update_Limit_DelegationHstRequest = New PelnoVik.RS_CALSAVOEquity.Update_Limit_DelegationHstRequest()
            inValue.v_DT = v_DT
            ' Accepts the tables that Get_Limit_DelegationHstByID, ByExistRecordCheck and
            ' ByDELUser return, all _Limit_DelegationHstDataTable. Row states are left as they
            ' were.
            CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).Update_Limit_DelegationHst(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level form of the approval count by ID, prefixed under the one-argument rule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_GetFoDORDAVIOApprovalTrnCountByID(ByVal request As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrnCountByIDRequest) As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrnCountByIDResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.GetFoDORDAVIOApprovalTrnCountByID
            Return MyBase.Channel.GetFoDORDAVIOApprovalTrnCountByID(request)
        End Function
        
        ''' <summary>
        ''' The count arrives as a Double. Whole numbers are exact in a Double up to 2^53, so a
        ''' count of 3 comes back as 3.0 and comparing it with 0 or 1 is exact.
        ''' </summary>
        Public Function GetFoDORDAVIOApprovalTrnCountByID(ByVal v_sTrxID As String) As Double
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrnCountByIDRequest = New PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrnCountByIDRequest()
            ' The transaction ID goes in v_sTrxID. The two-argument count and the reverse
            ' operation name theirs v_sTranID, so code copied between them needs the field
            ' renamed.
            inValue.v_sTrxID = v_sTrxID
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrnCountByIDResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).GetFoDORDAVIOApprovalTrnCountByID(inValue)
            Return retVal.GetFoDORDAVIOApprovalTrnCountByIDResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the count by transaction ID and approver.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy(ByVal request As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByRequest) As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy
            Return MyBase.Channel.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy(request)
        End Function
        
        ''' <summary>
        ''' Count as a Double, exact for whole numbers as in GetFoDORDAVIOApprovalTrnCountByID. Both
        ''' arguments are strings, transaction ID first, then approver; swapping them compiles and
        ''' queries the wrong record.
        ''' </summary>
        Public Function GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy(ByVal v_sTranID As String, ByVal v_sApprovedBy As String) As Double
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByRequest = New PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByRequest()
            ' The transaction ID is stored as v_sTranID and the approver as v_sApprovedBy, in
            ' parameter order.
            inValue.v_sTranID = v_sTranID
            inValue.v_sApprovedBy = v_sApprovedBy
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy(inValue)
            Return retVal.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the EQT total lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany(ByVal request As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyRequest) As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany
            Return MyBase.Channel.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany(request)
        End Function
        
        ''' <summary>
        ''' Returns a total as a Double, so sums of fractional amounts can differ from decimal
        ''' arithmetic in the last digits. The Date travels with its Kind, as noted on
        ''' Get_Limit_DelegationHstByExistRecordCheck.
        ''' </summary>
        Public Function GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany(ByVal v_sUser As String, ByVal v_dtDate As Date, ByVal v_sCompanyID As String) As Double
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyRequest = New PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyRequest()
            inValue.v_sUser = v_sUser
            inValue.v_dtDate = v_dtDate
            inValue.v_sCompanyID = v_sCompanyID
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany(inValue)
            ' For instance, adding 0.1 and 0.2 as Double gives 0.30000000000000004. Compare totals
            ' with a tolerance, or round them, before testing them against a limit.
            Return retVal.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the approval lookup by transaction ID and approver.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy(ByVal request As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByRequest) As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy
            Return MyBase.Channel.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy(request)
        End Function
        
        ''' <summary>
        ''' Returns the same type that UpdateFoDORDAVIOApprovalTrn accepts. ID first, approver second;
        ''' both are strings.
        ''' </summary>
        Public Function GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy(ByVal v_sID As String, ByVal v_sApprovedBy As String) As DsProRskMo.FoDORDAVIOApprovalTrnDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByRequest = New PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByRequest()
            ' The ID is stored as v_sID here, while the count lookup with the same filters uses
            ' v_sTranID. Positions match in both wrappers: ID first, approver second.
            inValue.v_sID = v_sID
            inValue.v_sApprovedBy = v_sApprovedBy
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy(inValue)
            Return retVal.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByResult
        End Function
        
        ''' <summary>
        ''' Message-level form of GetFoDORDAVIOApproalTrnByApprovalID, prefixed under the
        ''' one-argument rule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_GetFoDORDAVIOApproalTrnByApprovalID(ByVal request As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApproalTrnByApprovalIDRequest) As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApproalTrnByApprovalIDResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.GetFoDORDAVIOApproalTrnByApprovalID
            Return MyBase.Channel.GetFoDORDAVIOApproalTrnByApprovalID(request)
        End Function
        
        ''' <summary>
        ''' Same table type as UpdateFoDORDAVIOApprovalTrn.
        ''' </summary>
        Public Function GetFoDORDAVIOApproalTrnByApprovalID(ByVal v_sApprovalID As String) As DsProRskMo.FoDORDAVIOApprovalTrnDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApproalTrnByApprovalIDRequest = New PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApproalTrnByApprovalIDRequest()
            ' v_sApprovalID is sent as given, with no check for Nothing or blanks.
            inValue.v_sApprovalID = v_sApprovalID
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApproalTrnByApprovalIDResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).GetFoDORDAVIOApproalTrnByApprovalID(inValue)
            Return retVal.GetFoDORDAVIOApproalTrnByApprovalIDResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the trade date lookup, sharing its name with the two-argument
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy(ByVal request As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrnByTradeDateApprovedByRequest) As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrnByTradeDateApprovedByResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy
            Return MyBase.Channel.GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy(request)
        End Function
        
        ''' <summary>
        ''' The Date travels with its Kind, as noted on Get_Limit_DelegationHstByExistRecordCheck.
        ''' The result is the same table type as UpdateFoDORDAVIOApprovalTrn.
        ''' </summary>
        Public Function GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy(ByVal v_dtTradeDate As Date, ByVal v_sApprovedBy As String) As DsProRskMo.FoDORDAVIOApprovalTrnDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrnByTradeDateApprovedByRequest = New PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrnByTradeDateApprovedByRequest()
            ' The trade date comes first here, before the approver, while the other approval
            ' lookups put a string ID first. A String passed first does not compile under Option
            ' Strict, so the compiler checks this order.
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sApprovedBy = v_sApprovedBy
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrnByTradeDateApprovedByResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy(inValue)
            Return retVal.GetFoDORDAVIOApprovalTrnByTradeDateApprovedByResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the BND total lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany(ByVal request As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyRequest) As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany
            Return MyBase.Channel.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany(request)
        End Function
        
        ''' <summary>
        ''' Same shape as GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany, with one more string,
        ''' v_sCAClass, after the company ID. Callers switching between the two must add or drop
        ''' that argument.
        ''' </summary>
        Public Function GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany(ByVal v_sUser As String, ByVal v_dtDate As Date, ByVal v_sCompanyID As String, ByVal v_sCAClass As String) As Double
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyRequest = New PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyRequest()
            inValue.v_sUser = v_sUser
            inValue.v_dtDate = v_dtDate
            inValue.v_sCompanyID = v_sCompanyID
            ' v_sCAClass is set last, after the company ID; the EQT total request has no such
            ' field.
            inValue.v_sCAClass = v_sCAClass
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany(inValue)
            Return retVal.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyResult
        End Function
        
        ''' <summary>
        ''' Message-level form of UpdateFoDORDAVIOApprovalTrn.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_UpdateFoDORDAVIOApprovalTrn(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateFoDORDAVIOApprovalTrnRequest) As PelnoVik.RS_CALSAVOEquity.UpdateFoDORDAVIOApprovalTrnResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.UpdateFoDORDAVIOApprovalTrn
            Return MyBase.Channel.UpdateFoDORDAVIOApprovalTrn(request)
        End Function
        
        ''' <summary>
        ''' Takes the DsProRskMo approval table. Row states travel with it as described on
        ''' Update_Limit_FundGrpCalsavo, and nothing comes back.
        ''' </summary>
        Public Sub UpdateFoDORDAVIOApprovalTrn(ByVal v_DT As DsProRskMo.FoDORDAVIOApprovalTrnDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.UpdateFoDORDAVIOApprovalTrnRequest = New PelnoVik.RS_CALSAVOEquity.UpdateFoDORDAVIOApprovalTrnRequest()
            inValue.v_DT = v_DT
            ' Tables from the three approval lookups that return FoDORDAVIOApprovalTrnDataTable
            ' can be sent here. Their row states are left as they were.
            CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).UpdateFoDORDAVIOApprovalTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level form of the reverse operation, prefixed under the one-argument rule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFComplianceService_FoAAAAApprovalTrnReverseByEventTrxID(ByVal request As PelnoVik.RS_CALSAVOEquity.FoAAAAApprovalTrnReverseByEventTrxIDRequest) As PelnoVik.RS_CALSAVOEquity.FoAAAAApprovalTrnReverseByEventTrxIDResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFComplianceService.FoAAAAApprovalTrnReverseByEventTrxID
            Return MyBase.Channel.FoAAAAApprovalTrnReverseByEventTrxID(request)
        End Function
        
        ''' <summary>
        ''' Sends only the transaction ID and returns nothing. Failure shows up only as an
        ''' exception, and success says nothing about how many records were affected.
        ''' </summary>
        Public Sub FoAAAAApprovalTrnReverseByEventTrxID(ByVal v_sTranID As String)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.FoAAAAApprovalTrnReverseByEventTrxIDRequest = New PelnoVik.RS_CALSAVOEquity.FoAAAAApprovalTrnReverseByEventTrxIDRequest()
            ' The transaction ID goes in v_sTranID, the same field name the two-argument count
            ' request uses.
            inValue.v_sTranID = v_sTranID
            ' The response is discarded, as with the updates. Calling this twice with the same ID
            ' sends two requests, and what the second one does is up to the service.
            CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFComplianceService).FoAAAAApprovalTrnReverseByEventTrxID(inValue)
        End Sub
    End Class
End Namespace
