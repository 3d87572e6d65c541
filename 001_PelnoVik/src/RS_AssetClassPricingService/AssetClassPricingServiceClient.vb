' Client proxy for the asset-class pricing service: every operation appears twice, as a
' message-level member that implements IAssetClassPricingService and passes a request object to
' MyBase.Channel, and as a public method that takes plain arguments. The public method copies
' those arguments into a new request object, calls the message-level member through the interface
' and returns the result field of the response. Funds, pools, strategies and pricing transactions
' are read and written this way, travelling as DsProGenAc tables, plain DataTables, strings, dates
' and numbers. Methods with a ByRef r_sMesg send its current value and then overwrite it with the
' value in the reply. Beyond what ClientBase keeps for its channel, the class holds no state of
' its own.
Option Strict On
Option Explicit On


Namespace RS_AssetClassPricingService
    
    ''' <summary>
    ''' Inherits ClientBase, so channel creation, opening and closing come from the base class. The
    ''' channel stays open across calls until the instance is closed, or aborted after a
    ''' communication failure.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class AssetClassPricingServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService)
        Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService
        
        ''' <summary>
        ''' Uses the endpoint configured for IAssetClassPricingService in the application
        ''' configuration. ClientBase fails if there is no such endpoint, or if there is more than
        ''' one and none is named.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks one named endpoint element from configuration, so an application can keep several
        ''' endpoints for this contract and choose between them.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The named configuration supplies the binding and behaviours, while remoteAddress
        ''' replaces its address; the base class parses the string as a URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but it takes an EndpointAddress that is already built,
        ''' which can also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Skips configuration entirely: both the binding and the address must come from code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message-level form. EditorBrowsable Advanced keeps it out of the default IntelliSense
        ''' list, so callers see the plain overload below. The two share the name GetUFundList and
        ''' differ only in that this one takes the request object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUFundList(ByVal request As PelnoVik.RS_AssetClassPricingService.GetUFundListRequest) As PelnoVik.RS_AssetClassPricingService.GetUFundListResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.GetUFundList
            ' ClientBase creates and opens Channel on first use, so the first call on an instance
            ' carries that cost and can raise communication errors that later calls do not.
            Return MyBase.Channel.GetUFundList(request)
        End Function
        
        ''' <summary>
        ''' The request carries no fields. Whatever table the response holds is returned unchanged.
        ''' </summary>
        Public Function GetUFundList() As DsProGenAc.aaAAAACFundCalsavoDataTable
            Dim inValue As PelnoVik.RS_AssetClassPricingService.GetUFundListRequest = New PelnoVik.RS_AssetClassPricingService.GetUFundListRequest()
            ' Casting Me to the interface routes the call by the interface member name and not by
            ' overload resolution on the class. Every public method below uses the same cast,
            ' which is how the members with prefixed names are reached.
            Dim retVal As PelnoVik.RS_AssetClassPricingService.GetUFundListResponse = CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).GetUFundList(inValue)
            Return retVal.GetUFundListResult
        End Function
        
        ''' <summary>
        ''' Implements GetUFund under a prefixed name. Code holding the class reaches it only by
        ''' casting to IAssetClassPricingService, which is what GetUFund below does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AssetClassPricingService_IAssetClassPricingService_GetUFund(ByVal request As PelnoVik.RS_AssetClassPricingService.GetUFundRequest) As PelnoVik.RS_AssetClassPricingService.GetUFundResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.GetUFund
            Return MyBase.Channel.GetUFund(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type as GetUFundList, so a result for one code and a result for
        ''' the full list can be handled by the same code.
        ''' </summary>
        Public Function GetUFund(ByVal v_suFUndCode As String) As DsProGenAc.aaAAAACFundCalsavoDataTable
            Dim inValue As PelnoVik.RS_AssetClassPricingService.GetUFundRequest = New PelnoVik.RS_AssetClassPricingService.GetUFundRequest()
            inValue.v_suFUndCode = v_suFUndCode
            Dim retVal As PelnoVik.RS_AssetClassPricingService.GetUFundResponse = CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).GetUFund(inValue)
            Return retVal.GetUFundResult
        End Function
        
        ''' <summary>
        ''' Prefixed implementation for GetUFundbyFundPoolID, reached only through the interface
        ''' cast in the string overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AssetClassPricingService_IAssetClassPricingService_GetUFundbyFundPoolID(ByVal request As PelnoVik.RS_AssetClassPricingService.GetUFundbyFundPoolIDRequest) As PelnoVik.RS_AssetClassPricingService.GetUFundbyFundPoolIDResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.GetUFundbyFundPoolID
            Return MyBase.Channel.GetUFundbyFundPoolID(request)
        End Function
        
        ''' <summary>
        ''' The value sent is placed in the request field v_suFundCode, whereas GetUFundbyPoolID
        ''' fills v_sPoolID. Both return the same table type.
        ''' </summary>
        Public Function GetUFundbyFundPoolID(ByVal v_suFundCode As String) As DsProGenAc.aaAAAACFundCalsavoDataTable
            Dim inValue As PelnoVik.RS_AssetClassPricingService.GetUFundbyFundPoolIDRequest = New PelnoVik.RS_AssetClassPricingService.GetUFundbyFundPoolIDRequest()
            inValue.v_suFundCode = v_suFundCode
            Dim retVal As PelnoVik.RS_AssetClassPricingService.GetUFundbyFundPoolIDResponse = CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).GetUFundbyFundPoolID(inValue)
            Return retVal.GetUFundbyFundPoolIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AssetClassPricingService_IAssetClassPricingService_GetUFundbyPoolID(ByVal request As PelnoVik.RS_AssetClassPricingService.GetUFundbyPoolIDRequest) As PelnoVik.RS_AssetClassPricingService.GetUFundbyPoolIDResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.GetUFundbyPoolID
            Return MyBase.Channel.GetUFundbyPoolID(request)
        End Function
        
        ''' <summary>
        ''' Differs from GetUFundbyFundPoolID only in the request field it fills (v_sPoolID) and the
        ''' service operation it calls.
        ''' </summary>
        Public Function GetUFundbyPoolID(ByVal v_sPoolID As String) As DsProGenAc.aaAAAACFundCalsavoDataTable
            Dim inValue As PelnoVik.RS_AssetClassPricingService.GetUFundbyPoolIDRequest = New PelnoVik.RS_AssetClassPricingService.GetUFundbyPoolIDRequest()
            inValue.v_sPoolID = v_sPoolID
            Dim retVal As PelnoVik.RS_AssetClassPricingService.GetUFundbyPoolIDResponse = CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).GetUFundbyPoolID(inValue)
            Return retVal.GetUFundbyPoolIDResult
        End Function
        
        ''' <summary>
        ''' Returns an UpdateuFundResponse even though the public wrapper is a Sub. The operation is
        ''' therefore request-reply, and the wrapper waits for the reply before returning.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AssetClassPricingService_IAssetClassPricingService_UpdateuFund(ByVal request As PelnoVik.RS_AssetClassPricingService.UpdateuFundRequest) As PelnoVik.RS_AssetClassPricingService.UpdateuFundResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.UpdateuFund
            Return MyBase.Channel.UpdateuFund(request)
        End Function
        
        ''' <summary>
        ''' The table passed in goes onto the request as it is, and no row filtering is done here.
        ''' </summary>
        Public Sub UpdateuFund(ByVal v_DT As DsProGenAc.aaAAAACFundCalsavoDataTable)
            Dim inValue As PelnoVik.RS_AssetClassPricingService.UpdateuFundRequest = New PelnoVik.RS_AssetClassPricingService.UpdateuFundRequest()
            inValue.v_DT = v_DT
            ' The response object is discarded, so the caller learns of success only by the
            ' absence of an exception.
            CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).UpdateuFund(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AssetClassPricingService_IAssetClassPricingService_DeleteuFund(ByVal request As PelnoVik.RS_AssetClassPricingService.DeleteuFundRequest) As PelnoVik.RS_AssetClassPricingService.DeleteuFundResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.DeleteuFund
            Return MyBase.Channel.DeleteuFund(request)
        End Function
        
        ''' <summary>
        ''' Sends only the code, and nothing comes back, so the return gives the caller no way to
        ''' tell whether anything matched.
        ''' </summary>
        Public Sub DeleteuFund(ByVal s_uFundCode As String)
            Dim inValue As PelnoVik.RS_AssetClassPricingService.DeleteuFundRequest = New PelnoVik.RS_AssetClassPricingService.DeleteuFundRequest()
            inValue.s_uFundCode = s_uFundCode
            CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).DeleteuFund(inValue)
        End Sub
        
        ''' <summary>
        ''' Shares its name with the public overload below, which it is told apart from only by its
        ''' single request parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFundStrategy(ByVal request As PelnoVik.RS_AssetClassPricingService.GetFundStrategyRequest) As PelnoVik.RS_AssetClassPricingService.GetFundStrategyResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.GetFundStrategy
            Return MyBase.Channel.GetFundStrategy(request)
        End Function
        
        ''' <summary>
        ''' Sends a strategy date and a pool ID. The Date is sent as given, time part included, so
        ''' callers wanting a whole day should pass a date with no time.
        ''' </summary>
        Public Function GetFundStrategy(ByVal v_dtStrategyDate As Date, ByVal v_sPoolID As String) As DsProGenAc.BoAAAACFundStrategyDataTable
            Dim inValue As PelnoVik.RS_AssetClassPricingService.GetFundStrategyRequest = New PelnoVik.RS_AssetClassPricingService.GetFundStrategyRequest()
            inValue.v_dtStrategyDate = v_dtStrategyDate
            inValue.v_sPoolID = v_sPoolID
            Dim retVal As PelnoVik.RS_AssetClassPricingService.GetFundStrategyResponse = CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).GetFundStrategy(inValue)
            Return retVal.GetFundStrategyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateFundStrategy(ByVal request As PelnoVik.RS_AssetClassPricingService.UpdateFundStrategyRequest) As PelnoVik.RS_AssetClassPricingService.UpdateFundStrategyResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.UpdateFundStrategy
            ' The response carries both the Boolean result and r_sMesg, and the public overload
            ' reads both fields.
            Return MyBase.Channel.UpdateFundStrategy(request)
        End Function
        
        ''' <summary>
        ''' Follows the in/out message pattern used by several methods here. r_sMesg goes out in the
        ''' request, the Boolean is the result, and r_sMesg is replaced by the reply's value only
        ''' after the call returns. If the call throws, the caller's string keeps its old value.
        ''' </summary>
        Public Function UpdateFundStrategy(ByVal v_dtValDate As Date, ByVal v_DT As System.Data.DataTable, ByVal v_sPoolID As String, ByRef r_sMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_AssetClassPricingService.UpdateFundStrategyRequest = New PelnoVik.RS_AssetClassPricingService.UpdateFundStrategyRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_DT = v_DT
            inValue.v_sPoolID = v_sPoolID
            ' The caller's current text is sent as well, so a message left over from an earlier
            ' call reaches the service unless it is reset first.
            inValue.r_sMesg = r_sMesg
            Dim retVal As PelnoVik.RS_AssetClassPricingService.UpdateFundStrategyResponse = CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).UpdateFundStrategy(inValue)
            ' Copying back after the reply is what makes the service's message visible through the
            ' ByRef argument.
            r_sMesg = retVal.r_sMesg
            Return retVal.UpdateFundStrategyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPoolDetails(ByVal request As PelnoVik.RS_AssetClassPricingService.GetPoolDetailsRequest) As PelnoVik.RS_AssetClassPricingService.GetPoolDetailsResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.GetPoolDetails
            Return MyBase.Channel.GetPoolDetails(request)
        End Function
        
        ''' <summary>
        ''' v_sPools goes as a separate string next to v_sPoolID. Both are passed through unchanged,
        ''' so how they are matched or split is decided by the service.
        ''' </summary>
        Public Function GetPoolDetails(ByVal v_sPoolID As String, ByVal v_sPools As String) As DsProGenAc.BoAAAACFundPoolAssignedDataTable
            Dim inValue As PelnoVik.RS_AssetClassPricingService.GetPoolDetailsRequest = New PelnoVik.RS_AssetClassPricingService.GetPoolDetailsRequest()
            inValue.v_sPoolID = v_sPoolID
            inValue.v_sPools = v_sPools
            Dim retVal As PelnoVik.RS_AssetClassPricingService.GetPoolDetailsResponse = CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).GetPoolDetails(inValue)
            Return retVal.GetPoolDetailsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AssetClassPricingService_IAssetClassPricingService_GetTotPoolNo(ByVal request As PelnoVik.RS_AssetClassPricingService.GetTotPoolNoRequest) As PelnoVik.RS_AssetClassPricingService.GetTotPoolNoResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.GetTotPoolNo
            Return MyBase.Channel.GetTotPoolNo(request)
        End Function
        
        ''' <summary>
        ''' The Integer is read straight from the response field and not checked on the client.
        ''' </summary>
        Public Function GetTotPoolNo(ByVal v_sPoolID As String) As Integer
            Dim inValue As PelnoVik.RS_AssetClassPricingService.GetTotPoolNoRequest = New PelnoVik.RS_AssetClassPricingService.GetTotPoolNoRequest()
            inValue.v_sPoolID = v_sPoolID
            Dim retVal As PelnoVik.RS_AssetClassPricingService.GetTotPoolNoResponse = CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).GetTotPoolNo(inValue)
            Return retVal.GetTotPoolNoResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddFundToPool(ByVal request As PelnoVik.RS_AssetClassPricingService.AddFundToPoolRequest) As PelnoVik.RS_AssetClassPricingService.AddFundToPoolResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.AddFundToPool
            Return MyBase.Channel.AddFundToPool(request)
        End Function
        
        ''' <summary>
        ''' Five strings fill five request fields by position. Because they share one type, swapping
        ''' two of them still compiles, so keep the order: pool ID, pool ID name, pool name, fund
        ''' code, description.
        ''' </summary>
        Public Sub AddFundToPool(ByVal v_sPoolID As String, ByVal v_sPoolIDName As String, ByVal v_sPoolName As String, ByVal v_sFundCode As String, ByVal v_sDescription As String)
            Dim inValue As PelnoVik.RS_AssetClassPricingService.AddFundToPoolRequest = New PelnoVik.RS_AssetClassPricingService.AddFundToPoolRequest()
            inValue.v_sPoolID = v_sPoolID
            inValue.v_sPoolIDName = v_sPoolIDName
            inValue.v_sPoolName = v_sPoolName
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sDescription = v_sDescription
            CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).AddFundToPool(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateFundPoolAssigned(ByVal request As PelnoVik.RS_AssetClassPricingService.UpdateFundPoolAssignedRequest) As PelnoVik.RS_AssetClassPricingService.UpdateFundPoolAssignedResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.UpdateFundPoolAssigned
            Return MyBase.Channel.UpdateFundPoolAssigned(request)
        End Function
        
        ''' <summary>
        ''' Takes the same five strings as AddFundToPool, in the same order, plus v_sUpdateType.
        ''' That value is passed through untouched and read only by the service.
        ''' </summary>
        Public Sub UpdateFundPoolAssigned(ByVal v_sPoolID As String, ByVal v_sPoolIDName As String, ByVal v_sPoolName As String, ByVal v_sFundCode As String, ByVal v_sDescription As String, ByVal v_sUpdateType As String)
            Dim inValue As PelnoVik.RS_AssetClassPricingService.UpdateFundPoolAssignedRequest = New PelnoVik.RS_AssetClassPricingService.UpdateFundPoolAssignedRequest()
            inValue.v_sPoolID = v_sPoolID
            inValue.v_sPoolIDName = v_sPoolIDName
            inValue.v_sPoolName = v_sPoolName
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sDescription = v_sDescription
            inValue.v_sUpdateType = v_sUpdateType
            CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).UpdateFundPoolAssigned(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AssetClassPricingService_IAssetClassPricingService_GetPoolID(ByVal request As PelnoVik.RS_AssetClassPricingService.GetPoolIDRequest) As PelnoVik.RS_AssetClassPricingService.GetPoolIDResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.GetPoolID
            Return MyBase.Channel.GetPoolID(request)
        End Function
        
        ''' <summary>
        ''' Returns its own table type, whereas GetPoolDetails and GetPoolIDPools both return
        ''' BoAAAACFundPoolAssignedDataTable.
        ''' </summary>
        Public Function GetPoolID(ByVal v_sPoolID As String) As DsProGenAc.pBoAAAACFundPoolAssignedGroupByPoolIDDataTable
            Dim inValue As PelnoVik.RS_AssetClassPricingService.GetPoolIDRequest = New PelnoVik.RS_AssetClassPricingService.GetPoolIDRequest()
            inValue.v_sPoolID = v_sPoolID
            Dim retVal As PelnoVik.RS_AssetClassPricingService.GetPoolIDResponse = CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).GetPoolID(inValue)
            Return retVal.GetPoolIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_AssetClassPricingService_IAssetClassPricingService_GetPoolIDPools(ByVal request As PelnoVik.RS_AssetClassPricingService.GetPoolIDPoolsRequest) As PelnoVik.RS_AssetClassPricingService.GetPoolIDPoolsResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.GetPoolIDPools
            Return MyBase.Channel.GetPoolIDPools(request)
        End Function
        
        ''' <summary>
        ''' Same parameters and return type as GetPoolDetails, but it calls a separate service
        ''' operation, so the rows returned by the two can differ.
        ''' </summary>
        Public Function GetPoolIDPools(ByVal v_sPoolID As String, ByVal v_sPools As String) As DsProGenAc.BoAAAACFundPoolAssignedDataTable
            Dim inValue As PelnoVik.RS_AssetClassPricingService.GetPoolIDPoolsRequest = New PelnoVik.RS_AssetClassPricingService.GetPoolIDPoolsRequest()
            inValue.v_sPoolID = v_sPoolID
            inValue.v_sPools = v_sPools
            Dim retVal As PelnoVik.RS_AssetClassPricingService.GetPoolIDPoolsResponse = CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).GetPoolIDPools(inValue)
            Return retVal.GetPoolIDPoolsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AssignFundToPool(ByVal request As PelnoVik.RS_AssetClassPricingService.AssignFundToPoolRequest) As PelnoVik.RS_AssetClassPricingService.AssignFundToPoolResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.AssignFundToPool
            Return MyBase.Channel.AssignFundToPool(request)
        End Function
        
        ''' <summary>
        ''' Takes a plain DataTable, not a DsProGenAc type, and handles r_sMesg in the same in/out
        ''' way as UpdateFundStrategy.
        ''' </summary>
        Public Function AssignFundToPool(ByVal v_DT As System.Data.DataTable, ByRef r_sMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_AssetClassPricingService.AssignFundToPoolRequest = New PelnoVik.RS_AssetClassPricingService.AssignFundToPoolRequest()
            inValue.v_DT = v_DT
            inValue.r_sMesg = r_sMesg
            Dim retVal As PelnoVik.RS_AssetClassPricingService.AssignFundToPoolResponse = CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).AssignFundToPool(inValue)
            r_sMesg = retVal.r_sMesg
            Return retVal.AssignFundToPoolResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeletePoolIDAssign(ByVal request As PelnoVik.RS_AssetClassPricingService.DeletePoolIDAssignRequest) As PelnoVik.RS_AssetClassPricingService.DeletePoolIDAssignResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.DeletePoolIDAssign
            Return MyBase.Channel.DeletePoolIDAssign(request)
        End Function
        
        ''' <summary>
        ''' The parameters use the s_ prefix to match the request fields s_PoolID and s_Pools that
        ''' they fill.
        ''' </summary>
        Public Sub DeletePoolIDAssign(ByVal s_PoolID As String, ByVal s_Pools As String)
            Dim inValue As PelnoVik.RS_AssetClassPricingService.DeletePoolIDAssignRequest = New PelnoVik.RS_AssetClassPricingService.DeletePoolIDAssignRequest()
            inValue.s_PoolID = s_PoolID
            inValue.s_Pools = s_Pools
            CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).DeletePoolIDAssign(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetACPricingTrnMain(ByVal request As PelnoVik.RS_AssetClassPricingService.GetACPricingTrnMainRequest) As PelnoVik.RS_AssetClassPricingService.GetACPricingTrnMainResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.GetACPricingTrnMain
            Return MyBase.Channel.GetACPricingTrnMain(request)
        End Function
        
        ''' <summary>
        ''' Takes the same arguments in the same order as GetACPricingTrn (fund code, valuation
        ''' date, pool ID) but returns a different table type. With Option Strict On, calling the
        ''' wrong one shows up at compile time where the result is assigned to a typed variable.
        ''' </summary>
        Public Function GetACPricingTrnMain(ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_sPoolID As String) As DsProGenAc.pBoAAAACPricingTrnMainRecDataTable
            Dim inValue As PelnoVik.RS_AssetClassPricingService.GetACPricingTrnMainRequest = New PelnoVik.RS_AssetClassPricingService.GetACPricingTrnMainRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sPoolID = v_sPoolID
            Dim retVal As PelnoVik.RS_AssetClassPricingService.GetACPricingTrnMainResponse = CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).GetACPricingTrnMain(inValue)
            Return retVal.GetACPricingTrnMainResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetACPricingTrn(ByVal request As PelnoVik.RS_AssetClassPricingService.GetACPricingTrnRequest) As PelnoVik.RS_AssetClassPricingService.GetACPricingTrnResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.GetACPricingTrn
            Return MyBase.Channel.GetACPricingTrn(request)
        End Function
        
        ''' <summary>
        ''' Its return type is the same table type that UpdateUnitNCapital accepts, so a table read
        ''' here can be edited and sent back there.
        ''' </summary>
        Public Function GetACPricingTrn(ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_sPoolID As String) As DsProGenAc.BoAAAACUnitPricingTrnDataTable
            Dim inValue As PelnoVik.RS_AssetClassPricingService.GetACPricingTrnRequest = New PelnoVik.RS_AssetClassPricingService.GetACPricingTrnRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sPoolID = v_sPoolID
            Dim retVal As PelnoVik.RS_AssetClassPricingService.GetACPricingTrnResponse = CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).GetACPricingTrn(inValue)
            Return retVal.GetACPricingTrnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveParamToACTrn(ByVal request As PelnoVik.RS_AssetClassPricingService.SaveParamToACTrnRequest) As PelnoVik.RS_AssetClassPricingService.SaveParamToACTrnResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.SaveParamToACTrn
            Return MyBase.Channel.SaveParamToACTrn(request)
        End Function
        
        ''' <summary>
        ''' Saves one value for one named field. v_sFieldName is free text, so a misspelt name is
        ''' not caught on the client. v_dValue is a Double, so a value such as 0.1 carries binary
        ''' rounding. v_bFund is forwarded unchanged.
        ''' </summary>
        Public Sub SaveParamToACTrn(ByVal v_suFundCode As String, ByVal v_dtValDate As Date, ByVal v_sFieldName As String, ByVal v_dValue As Double, ByVal v_bFund As Boolean)
            Dim inValue As PelnoVik.RS_AssetClassPricingService.SaveParamToACTrnRequest = New PelnoVik.RS_AssetClassPricingService.SaveParamToACTrnRequest()
            inValue.v_suFundCode = v_suFundCode
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sFieldName = v_sFieldName
            inValue.v_dValue = v_dValue
            inValue.v_bFund = v_bFund
            CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).SaveParamToACTrn(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CloseACPricingByFund(ByVal request As PelnoVik.RS_AssetClassPricingService.CloseACPricingByFundRequest) As PelnoVik.RS_AssetClassPricingService.CloseACPricingByFundResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.CloseACPricingByFund
            Return MyBase.Channel.CloseACPricingByFund(request)
        End Function
        
        ''' <summary>
        ''' The valuation date goes as the string v_sValDate while the pool date goes as a Date, so
        ''' formatting v_sValDate is up to the caller. r_sMesg sits third, between the two dates,
        ''' and is sent and then overwritten from the reply.
        ''' </summary>
        Public Function CloseACPricingByFund(ByVal v_suFundList As String, ByVal v_sValDate As String, ByRef r_sMesg As String, ByVal v_dtPoolDate As Date, ByVal v_sPoolID As String, ByVal v_iPoolNo As Integer) As Boolean
            Dim inValue As PelnoVik.RS_AssetClassPricingService.CloseACPricingByFundRequest = New PelnoVik.RS_AssetClassPricingService.CloseACPricingByFundRequest()
            inValue.v_suFundList = v_suFundList
            inValue.v_sValDate = v_sValDate
            inValue.r_sMesg = r_sMesg
            inValue.v_dtPoolDate = v_dtPoolDate
            inValue.v_sPoolID = v_sPoolID
            inValue.v_iPoolNo = v_iPoolNo
            Dim retVal As PelnoVik.RS_AssetClassPricingService.CloseACPricingByFundResponse = CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).CloseACPricingByFund(inValue)
            ' Runs only if the call returned normally; after an exception r_sMesg keeps the text
            ' the caller passed in.
            r_sMesg = retVal.r_sMesg
            Return retVal.CloseACPricingByFundResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateUnitNCapital(ByVal request As PelnoVik.RS_AssetClassPricingService.UpdateUnitNCapitalRequest) As PelnoVik.RS_AssetClassPricingService.UpdateUnitNCapitalResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.UpdateUnitNCapital
            Return MyBase.Channel.UpdateUnitNCapital(request)
        End Function
        
        ''' <summary>
        ''' Unlike UpdateuFund, this update returns a Boolean and a message. The in/out handling of
        ''' r_sMesg matches UpdateFundStrategy.
        ''' </summary>
        Public Function UpdateUnitNCapital(ByVal v_DT As DsProGenAc.BoAAAACUnitPricingTrnDataTable, ByRef r_sMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_AssetClassPricingService.UpdateUnitNCapitalRequest = New PelnoVik.RS_AssetClassPricingService.UpdateUnitNCapitalRequest()
            inValue.v_DT = v_DT
            inValue.r_sMesg = r_sMesg
            Dim retVal As PelnoVik.RS_AssetClassPricingService.UpdateUnitNCapitalResponse = CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).UpdateUnitNCapital(inValue)
            r_sMesg = retVal.r_sMesg
            Return retVal.UpdateUnitNCapitalResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CreateTrnNStrategy(ByVal request As PelnoVik.RS_AssetClassPricingService.CreateTrnNStrategyRequest) As PelnoVik.RS_AssetClassPricingService.CreateTrnNStrategyResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.CreateTrnNStrategy
            Return MyBase.Channel.CreateTrnNStrategy(request)
        End Function
        
        ''' <summary>
        ''' Sends two dates, v_dtLastValDate first and then v_dtValDate. Both are Date, so swapping
        ''' them compiles without warning; keep the order. There is no message argument, only the
        ''' Boolean result.
        ''' </summary>
        Public Function CreateTrnNStrategy(ByVal v_suFundCode As String, ByVal v_dtLastValDate As Date, ByVal v_dtValDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_AssetClassPricingService.CreateTrnNStrategyRequest = New PelnoVik.RS_AssetClassPricingService.CreateTrnNStrategyRequest()
            inValue.v_suFundCode = v_suFundCode
            inValue.v_dtLastValDate = v_dtLastValDate
            inValue.v_dtValDate = v_dtValDate
            Dim retVal As PelnoVik.RS_AssetClassPricingService.CreateTrnNStrategyResponse = CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).CreateTrnNStrategy(inValue)
            Return retVal.CreateTrnNStrategyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAcTrnNStrategy(ByVal request As PelnoVik.RS_AssetClassPricingService.GetAcTrnNStrategyRequest) As PelnoVik.RS_AssetClassPricingService.GetAcTrnNStrategyResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.GetAcTrnNStrategy
            Return MyBase.Channel.GetAcTrnNStrategy(request)
        End Function
        
        ''' <summary>
        ''' The argument order here is date, fund code, pool ID, which differs from
        ''' GetACPricingTrn's order of fund code, date, pool ID.
        ''' </summary>
        Public Function GetAcTrnNStrategy(ByVal v_dtValueDate As Date, ByVal v_suFundCode As String, ByVal v_sPoolID As String) As DsProGenAc.pBoAAAACUnitPricingTrnSelectACTrnNStrategyDataTable
            Dim inValue As PelnoVik.RS_AssetClassPricingService.GetAcTrnNStrategyRequest = New PelnoVik.RS_AssetClassPricingService.GetAcTrnNStrategyRequest()
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_suFundCode = v_suFundCode
            inValue.v_sPoolID = v_sPoolID
            Dim retVal As PelnoVik.RS_AssetClassPricingService.GetAcTrnNStrategyResponse = CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).GetAcTrnNStrategy(inValue)
            Return retVal.GetAcTrnNStrategyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ChangeTrnNStgyValDate(ByVal request As PelnoVik.RS_AssetClassPricingService.ChangeTrnNStgyValDateRequest) As PelnoVik.RS_AssetClassPricingService.ChangeTrnNStgyValDateResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.ChangeTrnNStgyValDate
            Return MyBase.Channel.ChangeTrnNStgyValDate(request)
        End Function
        
        ''' <summary>
        ''' The only operation that takes an array of funds. The array is put on the request as
        ''' v_arrFundList with no check on the client for Nothing or for an empty array.
        ''' </summary>
        Public Function ChangeTrnNStgyValDate(ByVal v_arrFundList() As String, ByVal v_dtCurValDate As Date, ByVal v_dtNewValDate As Date, ByRef r_sMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_AssetClassPricingService.ChangeTrnNStgyValDateRequest = New PelnoVik.RS_AssetClassPricingService.ChangeTrnNStgyValDateRequest()
            inValue.v_arrFundList = v_arrFundList
            inValue.v_dtCurValDate = v_dtCurValDate
            inValue.v_dtNewValDate = v_dtNewValDate
            inValue.r_sMesg = r_sMesg
            Dim retVal As PelnoVik.RS_AssetClassPricingService.ChangeTrnNStgyValDateResponse = CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).ChangeTrnNStgyValDate(inValue)
            r_sMesg = retVal.r_sMesg
            Return retVal.ChangeTrnNStgyValDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ProcessInvPool(ByVal request As PelnoVik.RS_AssetClassPricingService.ProcessInvPoolRequest) As PelnoVik.RS_AssetClassPricingService.ProcessInvPoolResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.ProcessInvPool
            Return MyBase.Channel.ProcessInvPool(request)
        End Function
        
        ''' <summary>
        ''' Returns an untyped DataTable, so callers must read its columns by name. There is no
        ''' message argument to report why a call produced no rows.
        ''' </summary>
        Public Function ProcessInvPool(ByVal v_dtValDate As Date, ByVal v_bFund As Boolean, ByVal v_suFundCode As String, ByVal v_sPoolID As String, ByVal v_iPoolNo As Integer) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_AssetClassPricingService.ProcessInvPoolRequest = New PelnoVik.RS_AssetClassPricingService.ProcessInvPoolRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_bFund = v_bFund
            inValue.v_suFundCode = v_suFundCode
            inValue.v_sPoolID = v_sPoolID
            inValue.v_iPoolNo = v_iPoolNo
            Dim retVal As PelnoVik.RS_AssetClassPricingService.ProcessInvPoolResponse = CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).ProcessInvPool(inValue)
            Return retVal.ProcessInvPoolResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ProcessMACPricing(ByVal request As PelnoVik.RS_AssetClassPricingService.ProcessMACPricingRequest) As PelnoVik.RS_AssetClassPricingService.ProcessMACPricingResponse Implements PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService.ProcessMACPricing
            Return MyBase.Channel.ProcessMACPricing(request)
        End Function
        
        ''' <summary>
        ''' r_sMesg is fourth and the pool ID fifth, after it, which is a different order from
        ''' CloseACPricingByFund. Named arguments avoid mixing the two up.
        ''' </summary>
        Public Function ProcessMACPricing(ByVal v_suFundList As String, ByVal v_dtValDate As Date, ByVal v_iPoolNo As Integer, ByRef r_sMesg As String, ByVal v_sPoolID As String) As Boolean
            Dim inValue As PelnoVik.RS_AssetClassPricingService.ProcessMACPricingRequest = New PelnoVik.RS_AssetClassPricingService.ProcessMACPricingRequest()
            inValue.v_suFundList = v_suFundList
            inValue.v_dtValDate = v_dtValDate
            inValue.v_iPoolNo = v_iPoolNo
            inValue.r_sMesg = r_sMesg
            inValue.v_sPoolID = v_sPoolID
            Dim retVal As PelnoVik.RS_AssetClassPricingService.ProcessMACPricingResponse = CType(Me, PelnoVik.RS_AssetClassPricingService.IAssetClassPricingService).ProcessMACPricing(inValue)
            ' Written back before the result is returned, so the caller has the service's message
            ' whether the Boolean is True or False.
            r_sMesg = retVal.r_sMesg
            Return retVal.ProcessMACPricingResult
        End Function
    End Class
End Namespace
