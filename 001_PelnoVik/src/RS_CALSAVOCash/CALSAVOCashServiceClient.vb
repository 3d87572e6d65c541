Option Strict On
Option Explicit On


Namespace RS_CALSAVOCash
    
    ''' <summary>
    ''' Each operation takes a request message object, hands it unchanged to the channel that
    ''' ClientBase builds for ISDFCashService, and returns the reply object. DebuggerStepThrough
    ''' makes the debugger step over these forwarding bodies. One instance owns one channel. If that
    ''' channel faults, the client has to be aborted and a new one created, and a client should be
    ''' closed when the caller is done with it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CALSAVOCashServiceClient
        Inherits System.ServiceModel.ClientBase(Of ISDFCashService)
        Implements ISDFCashService
        
        ''' <summary>
        ''' Uses the endpoint for the ISDFCashService contract in the application configuration.
        ''' ClientBase throws if it finds no such endpoint, or several with no name to choose
        ''' between them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the configured endpoint whose name equals endpointConfigurationName. A name that
        ''' matches no endpoint makes ClientBase throw.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Loads binding and behaviours from the named endpoint but sends to remoteAddress instead
        ''' of the configured address. The string has to parse as an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but it takes a ready EndpointAddress, which can also carry
        ''' identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all: the binding and the address both come from the caller.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides these methods from IntelliSense unless advanced members
        ''' are shown. The methods stay public and callable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateCshCounterParty(ByVal request As UpdateCshCounterPartyRequest) As UpdateCshCounterPartyResponse Implements ISDFCashService.UpdateCshCounterParty
            ' ClientBase opens the channel on first use. A service fault or transport failure
            ' surfaces as an exception from this call, and no response object is returned.
            Return MyBase.Channel.UpdateCshCounterParty(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InsertCshCounterParty(ByVal request As InsertCshCounterPartyRequest) As InsertCshCounterPartyResponse Implements ISDFCashService.InsertCshCounterParty
            Return MyBase.Channel.InsertCshCounterParty(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCshCounterParty(ByVal request As GetCshCounterPartyRequest) As GetCshCounterPartyResponse Implements ISDFCashService.GetCshCounterParty
            ' Each call is a fresh round trip. Nothing here caches or checks the reply, so the
            ' caller gets exactly the response object the channel produced.
            Return MyBase.Channel.GetCshCounterParty(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCshCounterPartyAll(ByVal request As GetCshCounterPartyAllRequest) As GetCshCounterPartyAllResponse Implements ISDFCashService.GetCshCounterPartyAll
            ' The request object is passed by reference straight to the channel, so one request
            ' instance can be sent again on a later call.
            Return MyBase.Channel.GetCshCounterPartyAll(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCshCPLookUp(ByVal request As GetCshCPLookUpRequest) As GetCshCPLookUpResponse Implements ISDFCashService.GetCshCPLookUp
            Return MyBase.Channel.GetCshCPLookUp(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCshCPList(ByVal request As GetCshCPListRequest) As GetCshCPListResponse Implements ISDFCashService.GetCshCPList
            Return MyBase.Channel.GetCshCPList(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCshSecurityDataByStock(ByVal request As GetCshSecurityDataByStockRequest) As GetCshSecurityDataByStockResponse Implements ISDFCashService.GetCshSecurityDataByStock
            Return MyBase.Channel.GetCshSecurityDataByStock(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateCSHSecurity(ByVal request As UpdateCSHSecurityRequest) As UpdateCSHSecurityResponse Implements ISDFCashService.UpdateCSHSecurity
            ' Update calls fail the same way as reads, by throwing. The client adds no retry, so a
            ' failed update has to be sent again by the caller.
            Return MyBase.Channel.UpdateCSHSecurity(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCshSecuritys(ByVal request As GetCshSecuritysRequest) As GetCshSecuritysResponse Implements ISDFCashService.GetCshSecuritys
            Return MyBase.Channel.GetCshSecuritys(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCshSecurityByStockCode(ByVal request As GetCshSecurityByStockCodeRequest) As GetCshSecurityByStockCodeResponse Implements ISDFCashService.GetCshSecurityByStockCode
            Return MyBase.Channel.GetCshSecurityByStockCode(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashType(ByVal request As GetCashTypeRequest) As GetCashTypeResponse Implements ISDFCashService.GetCashType
            Return MyBase.Channel.GetCashType(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getCshTypeByPrefix(ByVal request As getCshTypeByPrefixRequest) As getCshTypeByPrefixResponse Implements ISDFCashService.getCshTypeByPrefix
            ' The method name keeps the lower-case first letter of the interface member it
            ' implements. The operation name on the wire comes from ISDFCashService, not from this
            ' method's name.
            Return MyBase.Channel.getCshTypeByPrefix(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getAllCshType(ByVal request As getAllCshTypeRequest) As getAllCshTypeResponse Implements ISDFCashService.getAllCshType
            Return MyBase.Channel.getAllCshType(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCshCPType(ByVal request As GetCshCPTypeRequest) As GetCshCPTypeResponse Implements ISDFCashService.GetCshCPType
            Return MyBase.Channel.GetCshCPType(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoCshCPGroupPdfByCPGroup(ByVal request As GetFoCshCPGroupPdfByCPGroupRequest) As GetFoCshCPGroupPdfByCPGroupResponse Implements ISDFCashService.GetFoCshCPGroupPdfByCPGroup
            Return MyBase.Channel.GetFoCshCPGroupPdfByCPGroup(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateFoCshCPGroupPdfByCPGroup(ByVal request As UpdateFoCshCPGroupPdfByCPGroupRequest) As UpdateFoCshCPGroupPdfByCPGroupResponse Implements ISDFCashService.UpdateFoCshCPGroupPdfByCPGroup
            ' This update and the matching GetFoCshCPGroupPdfByCPGroup read are two separate calls
            ' through the same channel. The client itself holds no state between them.
            Return MyBase.Channel.UpdateFoCshCPGroupPdfByCPGroup(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashValidCounterGroupByID(ByVal request As GetCashValidCounterGroupByIDRequest) As GetCashValidCounterGroupByIDResponse Implements ISDFCashService.GetCashValidCounterGroupByID
            Return MyBase.Channel.GetCashValidCounterGroupByID(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashValidCounterGroup(ByVal request As GetCashValidCounterGroupRequest) As GetCashValidCounterGroupResponse Implements ISDFCashService.GetCashValidCounterGroup
            Return MyBase.Channel.GetCashValidCounterGroup(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateCashValidCounterGroup(ByVal request As UpdateCashValidCounterGroupRequest) As UpdateCashValidCounterGroupResponse Implements ISDFCashService.UpdateCashValidCounterGroup
            ' Like every method in this class, it throws if the client was already closed or
            ' faulted, because MyBase.Channel is no longer usable then.
            Return MyBase.Channel.UpdateCashValidCounterGroup(request)
        End Function
        
    End Class
End Namespace
