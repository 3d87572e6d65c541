' Exposes the remote ILodgementService contract as a WCF client proxy that moves lodgement
' records, transaction uploads, covenants, covenant breakdowns and advisor reference mappings,
' mostly as typed DataTables from DsProAgyBo. Most operations come as a group of members: a
' contract member that takes a request wrapper and hands it to the channel held by ClientBase, a
' convenience overload that fills that wrapper from plain arguments, and an asynchronous twin of
' each. Convenience overloads reach the contract member by casting Me to ILodgementService, so
' every call ends up on MyBase.Channel. That channel is the only shared state; ClientBase opens it
' on first use, and once a call faults it the instance must be aborted and replaced rather than
' reused.
Option Strict On
Option Explicit On

Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.ServiceModel


Namespace RS_Lodgement
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these bodies, so stepping into a call from
    ''' client code jumps past the proxy; to see request values, break in the caller before the
    ''' call.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class LodgementServiceClient
        Inherits System.ServiceModel.ClientBase(Of ILodgementService)
        Implements ILodgementService
        
        ''' <summary>
        ''' Takes the single client endpoint in configuration whose contract is ILodgementService.
        ''' If configuration holds none, or several for this contract, ClientBase throws
        ''' InvalidOperationException here and not at the first call.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a client endpoint by its configured name. The binding, address and behaviours
        ''' all come from that entry, and a name that matches no entry fails at construction.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration entry for binding and behaviours but replaces its address
        ''' with the given string. The string must parse as an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but an EndpointAddress can also carry an identity and address
        ''' headers beyond the bare URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Bypasses configuration completely, so timeouts, security and maximum message sizes come
        ''' only from the binding object passed in. Large DataTables in replies are limited by that
        ''' binding's receive size.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this wrapper-based member from default IntelliSense and
        ''' steers callers to the plain-argument overload below. It remains public and callable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Lod_Main_Get(ByVal request As Lod_Main_GetRequest) As Lod_Main_GetResponse Implements ILodgementService.Lod_Main_Get
            ' The call blocks until the reply arrives or the binding's timeout expires. Service
            ' faults surface as FaultException, and transport failures surface as
            ' CommunicationException or TimeoutException, which leave the channel unusable.
            Return MyBase.Channel.Lod_Main_Get(request)
        End Function
        
        ''' <summary>
        ''' Fetches Lod_Main rows filtered by agent, policy, product and a lodge date range. Both
        ''' dates are value types and are always sent, while the strings pass through unchecked,
        ''' including Nothing, so the service alone decides what an empty filter means.
        ''' </summary>
        Public Function Lod_Main_Get(ByVal agentCode As String, ByVal accPolicyNo As String, ByVal productCode As String, ByVal lodgeDateFrom As Date, ByVal lodgeDateTo As Date) As DsProAgyBo.Lod_MainDataTable
            ' A fresh wrapper is built for every call, so calls made at the same time never share
            ' request state.
            Dim inValue As Lod_Main_GetRequest = New Lod_Main_GetRequest()
            inValue.agentCode = agentCode
            inValue.accPolicyNo = accPolicyNo
            inValue.productCode = productCode
            inValue.lodgeDateFrom = lodgeDateFrom
            inValue.lodgeDateTo = lodgeDateTo
            ' The cast dispatches to whichever member carries Implements
            ' ILodgementService.Lod_Main_Get, which is the wrapper overload above. Calling by name
            ' with a wrapper would also work here, but the cast stays correct for operations whose
            ' contract member has a different name.
            Dim retVal As Lod_Main_GetResponse = CType(Me,ILodgementService).Lod_Main_Get(inValue)
            ' The table is returned exactly as it was deserialized, with no null check. If the
            ' reply carries no table, the caller receives Nothing.
            Return retVal.Lod_Main_GetResult
        End Function
        
        ''' <summary>
        ''' Returns the channel's Task unchanged, so it completes with the wrapper, or faults with
        ''' the same exceptions the synchronous call would throw.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Lod_Main_GetAsync(ByVal request As Lod_Main_GetRequest) As System.Threading.Tasks.Task(Of Lod_Main_GetResponse) Implements ILodgementService.Lod_Main_GetAsync
            Return MyBase.Channel.Lod_Main_GetAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, this returns the whole response wrapper, not the table.
        ''' After awaiting, the caller must read Lod_Main_GetResult from it, for example (Await
        ''' client.Lod_Main_GetAsync(a, p, c, d1, d2)).Lod_Main_GetResult.
        ''' </summary>
        Public Function Lod_Main_GetAsync(ByVal agentCode As String, ByVal accPolicyNo As String, ByVal productCode As String, ByVal lodgeDateFrom As Date, ByVal lodgeDateTo As Date) As System.Threading.Tasks.Task(Of Lod_Main_GetResponse)
            Dim inValue As Lod_Main_GetRequest = New Lod_Main_GetRequest()
            inValue.agentCode = agentCode
            inValue.accPolicyNo = accPolicyNo
            inValue.productCode = productCode
            inValue.lodgeDateFrom = lodgeDateFrom
            inValue.lodgeDateTo = lodgeDateTo
            ' The task is handed back without awaiting it, so any failure is seen only by whoever
            ' awaits or inspects it.
            Return CType(Me,ILodgementService).Lod_Main_GetAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for the transaction-upload query. It does nothing besides forwarding to
        ''' the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Lod_TranUpload_Get(ByVal request As Lod_TranUpload_GetRequest) As Lod_TranUpload_GetResponse Implements ILodgementService.Lod_TranUpload_Get
            Return MyBase.Channel.Lod_TranUpload_Get(request)
        End Function
        
        ''' <summary>
        ''' The parameter order differs from Lod_Main_Get: the key-in dates come first, then policy,
        ''' agent, fund, product and status. Because five of these are Strings, swapping agentCode
        ''' and accPolicyNo compiles without warning and simply queries the wrong values.
        ''' </summary>
        Public Function Lod_TranUpload_Get(ByVal KeyInDateFrom As Date, ByVal KeyInDateTo As Date, ByVal accPolicyNo As String, ByVal agentCode As String, ByVal fundCode As String, ByVal productCode As String, ByVal status As String) As DsProAgyBo.pvGetLodTranUploadPaidStatusDataTable
            Dim inValue As Lod_TranUpload_GetRequest = New Lod_TranUpload_GetRequest()
            inValue.KeyInDateFrom = KeyInDateFrom
            inValue.KeyInDateTo = KeyInDateTo
            inValue.accPolicyNo = accPolicyNo
            inValue.agentCode = agentCode
            inValue.fundCode = fundCode
            inValue.productCode = productCode
            inValue.status = status
            ' The reply type is pvGetLodTranUploadPaidStatusDataTable, not the
            ' Lod_TranUploadDataTable that Lod_TranUpload_Update accepts. Under Option Strict,
            ' rows read here cannot be passed back to the update without building a new table.
            Dim retVal As Lod_TranUpload_GetResponse = CType(Me,ILodgementService).Lod_TranUpload_Get(inValue)
            Return retVal.Lod_TranUpload_GetResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Lod_TranUpload_GetAsync(ByVal request As Lod_TranUpload_GetRequest) As System.Threading.Tasks.Task(Of Lod_TranUpload_GetResponse) Implements ILodgementService.Lod_TranUpload_GetAsync
            Return MyBase.Channel.Lod_TranUpload_GetAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns Task of the wrapper. The paid-status table is in Lod_TranUpload_GetResult once
        ''' the task completes.
        ''' </summary>
        Public Function Lod_TranUpload_GetAsync(ByVal KeyInDateFrom As Date, ByVal KeyInDateTo As Date, ByVal accPolicyNo As String, ByVal agentCode As String, ByVal fundCode As String, ByVal productCode As String, ByVal status As String) As System.Threading.Tasks.Task(Of Lod_TranUpload_GetResponse)
            Dim inValue As Lod_TranUpload_GetRequest = New Lod_TranUpload_GetRequest()
            inValue.KeyInDateFrom = KeyInDateFrom
            inValue.KeyInDateTo = KeyInDateTo
            inValue.accPolicyNo = accPolicyNo
            inValue.agentCode = agentCode
            inValue.fundCode = fundCode
            inValue.productCode = productCode
            inValue.status = status
            Return CType(Me,ILodgementService).Lod_TranUpload_GetAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The Implements clause, not the member name, binds this prefixed member to the contract
        ''' operation. That is why the overload below must reach it through the interface cast and
        ''' cannot call it as Lod_TranUpload_Update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Lodgement_ILodgementService_Lod_TranUpload_Update(ByVal request As Lod_TranUpload_UpdateRequest) As Lod_TranUpload_UpdateResponse Implements ILodgementService.Lod_TranUpload_Update
            Return MyBase.Channel.Lod_TranUpload_Update(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole upload table in one request and discards the response wrapper. Success
        ''' shows only as the absence of an exception, and this method does not decide which rows
        ''' the service writes.
        ''' </summary>
        Public Sub Lod_TranUpload_Update(ByVal data As DsProAgyBo.Lod_TranUploadDataTable)
            Dim inValue As Lod_TranUpload_UpdateRequest = New Lod_TranUpload_UpdateRequest()
            inValue.data = data
            ' The returned wrapper is thrown away, so if the contract reply ever carries data,
            ' this overload will not expose it; callers who need it must use the wrapper member.
            CType(Me,ILodgementService).Lod_TranUpload_Update(inValue)
        End Sub
        
        ''' <summary>
        ''' Asynchronous contract member for the upload update; it passes the channel's Task through
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Lodgement_ILodgementService_Lod_TranUpload_UpdateAsync(ByVal request As Lod_TranUpload_UpdateRequest) As System.Threading.Tasks.Task(Of Lod_TranUpload_UpdateResponse) Implements ILodgementService.Lod_TranUpload_UpdateAsync
            Return MyBase.Channel.Lod_TranUpload_UpdateAsync(request)
        End Function
        
        ''' <summary>
        ''' Failures appear only in the returned task, so a caller that never awaits it will not see
        ''' a rejected update.
        ''' </summary>
        Public Function Lod_TranUpload_UpdateAsync(ByVal data As DsProAgyBo.Lod_TranUploadDataTable) As System.Threading.Tasks.Task(Of Lod_TranUpload_UpdateResponse)
            Dim inValue As Lod_TranUpload_UpdateRequest = New Lod_TranUpload_UpdateRequest()
            inValue.data = data
            Return CType(Me,ILodgementService).Lod_TranUpload_UpdateAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The contract declares this operation with a plain Integer, so there is no wrapper or
        ''' convenience overload, and the public member implements the contract directly.
        ''' </summary>
        Public Sub Lod_TranUpload_Delete(ByVal LodId As Integer) Implements ILodgementService.Lod_TranUpload_Delete
            MyBase.Channel.Lod_TranUpload_Delete(LodId)
        End Sub
        
        ''' <summary>
        ''' Returns a non-generic Task that completes with no value once the service acknowledges
        ''' the delete.
        ''' </summary>
        Public Function Lod_TranUpload_DeleteAsync(ByVal LodId As Integer) As System.Threading.Tasks.Task Implements ILodgementService.Lod_TranUpload_DeleteAsync
            Return MyBase.Channel.Lod_TranUpload_DeleteAsync(LodId)
        End Function
        
        ''' <summary>
        ''' Takes no input and returns nothing, so the client cannot limit or observe what gets
        ''' matched. A long-running match on the service side can run into the binding's timeout on
        ''' this blocking call.
        ''' </summary>
        Public Sub Lod_PerformMatching() Implements ILodgementService.Lod_PerformMatching
            MyBase.Channel.Lod_PerformMatching
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of the matching trigger. Awaiting it is the only way to learn whether
        ''' the service reported a fault.
        ''' </summary>
        Public Function Lod_PerformMatchingAsync() As System.Threading.Tasks.Task Implements ILodgementService.Lod_PerformMatchingAsync
            Return MyBase.Channel.Lod_PerformMatchingAsync
        End Function
        
        ''' <summary>
        ''' The id here is Long, while Lod_TranUpload_Delete takes Integer. An id above
        ''' 2,147,483,647 can be re-matched but can only reach the delete through an explicit CInt,
        ''' which throws OverflowException for such a value.
        ''' </summary>
        Public Sub Lod_PerformReMatchingByID(ByVal v_sLodID As Long) Implements ILodgementService.Lod_PerformReMatchingByID
            MyBase.Channel.Lod_PerformReMatchingByID(v_sLodID)
        End Sub
        
        ''' <summary>
        ''' Asynchronous re-match for one id. The Long argument goes to the channel unchanged.
        ''' </summary>
        Public Function Lod_PerformReMatchingByIDAsync(ByVal v_sLodID As Long) As System.Threading.Tasks.Task Implements ILodgementService.Lod_PerformReMatchingByIDAsync
            Return MyBase.Channel.Lod_PerformReMatchingByIDAsync(v_sLodID)
        End Function
        
        ''' <summary>
        ''' Contract member for inserting Lod_Main rows; the request wrapper carries the table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Lodgement_ILodgementService_Lod_Main_Insert(ByVal request As Lod_Main_InsertRequest) As Lod_Main_InsertResponse Implements ILodgementService.Lod_Main_Insert
            Return MyBase.Channel.Lod_Main_Insert(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole Lod_MainDataTable as one request and ignores the reply wrapper. It takes
        ''' the same table type that Lod_Main_Get returns, so fetched rows can be sent back.
        ''' </summary>
        Public Sub Lod_Main_Insert(ByVal data As DsProAgyBo.Lod_MainDataTable)
            Dim inValue As Lod_Main_InsertRequest = New Lod_Main_InsertRequest()
            inValue.data = data
            CType(Me,ILodgementService).Lod_Main_Insert(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Lodgement_ILodgementService_Lod_Main_InsertAsync(ByVal request As Lod_Main_InsertRequest) As System.Threading.Tasks.Task(Of Lod_Main_InsertResponse) Implements ILodgementService.Lod_Main_InsertAsync
            Return MyBase.Channel.Lod_Main_InsertAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns Task of the insert wrapper; the table goes to the service as it stands when the
        ''' request is built.
        ''' </summary>
        Public Function Lod_Main_InsertAsync(ByVal data As DsProAgyBo.Lod_MainDataTable) As System.Threading.Tasks.Task(Of Lod_Main_InsertResponse)
            Dim inValue As Lod_Main_InsertRequest = New Lod_Main_InsertRequest()
            inValue.data = data
            Return CType(Me,ILodgementService).Lod_Main_InsertAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for deleting Lod_Main rows by key; it forwards the wrapper unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Lod_Main_Delete(ByVal request As Lod_Main_DeleteRequest) As Lod_Main_DeleteResponse Implements ILodgementService.Lod_Main_Delete
            Return MyBase.Channel.Lod_Main_Delete(request)
        End Function
        
        ''' <summary>
        ''' Deletes by agent, policy and product only, in the same order as the first three filters
        ''' of Lod_Main_Get, but with no date range. Nothing here limits how many rows the service
        ''' removes for that combination.
        ''' </summary>
        Public Sub Lod_Main_Delete(ByVal agentCode As String, ByVal accPolicyNo As String, ByVal ProductCode As String)
            Dim inValue As Lod_Main_DeleteRequest = New Lod_Main_DeleteRequest()
            inValue.agentCode = agentCode
            inValue.accPolicyNo = accPolicyNo
            inValue.ProductCode = ProductCode
            CType(Me,ILodgementService).Lod_Main_Delete(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Lod_Main_DeleteAsync(ByVal request As Lod_Main_DeleteRequest) As System.Threading.Tasks.Task(Of Lod_Main_DeleteResponse) Implements ILodgementService.Lod_Main_DeleteAsync
            Return MyBase.Channel.Lod_Main_DeleteAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous delete; the task carries the reply wrapper and any fault.
        ''' </summary>
        Public Function Lod_Main_DeleteAsync(ByVal agentCode As String, ByVal accPolicyNo As String, ByVal ProductCode As String) As System.Threading.Tasks.Task(Of Lod_Main_DeleteResponse)
            Dim inValue As Lod_Main_DeleteRequest = New Lod_Main_DeleteRequest()
            inValue.agentCode = agentCode
            inValue.accPolicyNo = accPolicyNo
            inValue.ProductCode = ProductCode
            Return CType(Me,ILodgementService).Lod_Main_DeleteAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for the filtered covenant query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Lod_Covenants_GetByFilter(ByVal request As Lod_Covenants_GetByFilterRequest) As Lod_Covenants_GetByFilterResponse Implements ILodgementService.Lod_Covenants_GetByFilter
            Return MyBase.Channel.Lod_Covenants_GetByFilter(request)
        End Function
        
        ''' <summary>
        ''' Filters on two strings and returns a Lod_CovenantsDataTable. That same type is the input
        ''' of Lod_Covenants_Update, so a fetched table can be edited and sent back.
        ''' </summary>
        Public Function Lod_Covenants_GetByFilter(ByVal CovenantCode As String, ByVal CovBusinessCode As String) As DsProAgyBo.Lod_CovenantsDataTable
            Dim inValue As Lod_Covenants_GetByFilterRequest = New Lod_Covenants_GetByFilterRequest()
            inValue.CovenantCode = CovenantCode
            inValue.CovBusinessCode = CovBusinessCode
            Dim retVal As Lod_Covenants_GetByFilterResponse = CType(Me,ILodgementService).Lod_Covenants_GetByFilter(inValue)
            Return retVal.Lod_Covenants_GetByFilterResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Lod_Covenants_GetByFilterAsync(ByVal request As Lod_Covenants_GetByFilterRequest) As System.Threading.Tasks.Task(Of Lod_Covenants_GetByFilterResponse) Implements ILodgementService.Lod_Covenants_GetByFilterAsync
            Return MyBase.Channel.Lod_Covenants_GetByFilterAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the wrapper task; the table is in Lod_Covenants_GetByFilterResult.
        ''' </summary>
        Public Function Lod_Covenants_GetByFilterAsync(ByVal CovenantCode As String, ByVal CovBusinessCode As String) As System.Threading.Tasks.Task(Of Lod_Covenants_GetByFilterResponse)
            Dim inValue As Lod_Covenants_GetByFilterRequest = New Lod_Covenants_GetByFilterRequest()
            inValue.CovenantCode = CovenantCode
            inValue.CovBusinessCode = CovBusinessCode
            Return CType(Me,ILodgementService).Lod_Covenants_GetByFilterAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The prefixed name is bound to the contract operation through Implements; the overload
        ''' below reaches it through the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Lodgement_ILodgementService_Lod_CovenantBreakdown_GetByCovenant(ByVal request As Lod_CovenantBreakdown_GetByCovenantRequest) As Lod_CovenantBreakdown_GetByCovenantResponse Implements ILodgementService.Lod_CovenantBreakdown_GetByCovenant
            Return MyBase.Channel.Lod_CovenantBreakdown_GetByCovenant(request)
        End Function
        
        ''' <summary>
        ''' Returns every breakdown row for one covenant, as the same table type that GetByLevel
        ''' returns and Lod_CovenantBreakdown_Update accepts.
        ''' </summary>
        Public Function Lod_CovenantBreakdown_GetByCovenant(ByVal CovenantCode As String) As DsProAgyBo.Lod_CovenantBreakdownDataTable
            Dim inValue As Lod_CovenantBreakdown_GetByCovenantRequest = New Lod_CovenantBreakdown_GetByCovenantRequest()
            inValue.CovenantCode = CovenantCode
            Dim retVal As Lod_CovenantBreakdown_GetByCovenantResponse = CType(Me,ILodgementService).Lod_CovenantBreakdown_GetByCovenant(inValue)
            Return retVal.Lod_CovenantBreakdown_GetByCovenantResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Lodgement_ILodgementService_Lod_CovenantBreakdown_GetByCovenantAsync(ByVal request As Lod_CovenantBreakdown_GetByCovenantRequest) As System.Threading.Tasks.Task(Of Lod_CovenantBreakdown_GetByCovenantResponse) Implements ILodgementService.Lod_CovenantBreakdown_GetByCovenantAsync
            Return MyBase.Channel.Lod_CovenantBreakdown_GetByCovenantAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous breakdown query; the caller unwraps
        ''' Lod_CovenantBreakdown_GetByCovenantResult after awaiting.
        ''' </summary>
        Public Function Lod_CovenantBreakdown_GetByCovenantAsync(ByVal CovenantCode As String) As System.Threading.Tasks.Task(Of Lod_CovenantBreakdown_GetByCovenantResponse)
            Dim inValue As Lod_CovenantBreakdown_GetByCovenantRequest = New Lod_CovenantBreakdown_GetByCovenantRequest()
            inValue.CovenantCode = CovenantCode
            Return CType(Me,ILodgementService).Lod_CovenantBreakdown_GetByCovenantAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Lod_CovenantBreakdown_GetByLevel(ByVal request As Lod_CovenantBreakdown_GetByLevelRequest) As Lod_CovenantBreakdown_GetByLevelResponse Implements ILodgementService.Lod_CovenantBreakdown_GetByLevel
            Return MyBase.Channel.Lod_CovenantBreakdown_GetByLevel(request)
        End Function
        
        ''' <summary>
        ''' The level is a Short. Under Option Strict, an Integer variable must be converted with
        ''' CShort, which throws OverflowException for a value such as 40000, while a constant like
        ''' 2 converts implicitly.
        ''' </summary>
        Public Function Lod_CovenantBreakdown_GetByLevel(ByVal CovenantCode As String, ByVal level As Short) As DsProAgyBo.Lod_CovenantBreakdownDataTable
            Dim inValue As Lod_CovenantBreakdown_GetByLevelRequest = New Lod_CovenantBreakdown_GetByLevelRequest()
            inValue.CovenantCode = CovenantCode
            inValue.level = level
            Dim retVal As Lod_CovenantBreakdown_GetByLevelResponse = CType(Me,ILodgementService).Lod_CovenantBreakdown_GetByLevel(inValue)
            Return retVal.Lod_CovenantBreakdown_GetByLevelResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Lod_CovenantBreakdown_GetByLevelAsync(ByVal request As Lod_CovenantBreakdown_GetByLevelRequest) As System.Threading.Tasks.Task(Of Lod_CovenantBreakdown_GetByLevelResponse) Implements ILodgementService.Lod_CovenantBreakdown_GetByLevelAsync
            Return MyBase.Channel.Lod_CovenantBreakdown_GetByLevelAsync(request)
        End Function
        
        ''' <summary>
        ''' Same request as the synchronous form, returned as a Task of the wrapper.
        ''' </summary>
        Public Function Lod_CovenantBreakdown_GetByLevelAsync(ByVal CovenantCode As String, ByVal level As Short) As System.Threading.Tasks.Task(Of Lod_CovenantBreakdown_GetByLevelResponse)
            Dim inValue As Lod_CovenantBreakdown_GetByLevelRequest = New Lod_CovenantBreakdown_GetByLevelRequest()
            inValue.CovenantCode = CovenantCode
            inValue.level = level
            Return CType(Me,ILodgementService).Lod_CovenantBreakdown_GetByLevelAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Lodgement_ILodgementService_Lod_HORetentionContractCalsavo_GetByCovenant(ByVal request As Lod_HORetentionContractCalsavo_GetByCovenantRequest) As Lod_HORetentionContractCalsavo_GetByCovenantResponse Implements ILodgementService.Lod_HORetentionContractCalsavo_GetByCovenant
            Return MyBase.Channel.Lod_HORetentionContractCalsavo_GetByCovenant(request)
        End Function
        
        ''' <summary>
        ''' Takes one covenant code and returns the HORetentionContractCalsavo rows as received,
        ''' with no checks on the client side.
        ''' </summary>
        Public Function Lod_HORetentionContractCalsavo_GetByCovenant(ByVal CovenantCode As String) As DsProAgyBo.Lod_HORetentionContractCalsavoDataTable
            Dim inValue As Lod_HORetentionContractCalsavo_GetByCovenantRequest = New Lod_HORetentionContractCalsavo_GetByCovenantRequest()
            inValue.CovenantCode = CovenantCode
            Dim retVal As Lod_HORetentionContractCalsavo_GetByCovenantResponse = CType(Me,ILodgementService).Lod_HORetentionContractCalsavo_GetByCovenant(inValue)
            Return retVal.Lod_HORetentionContractCalsavo_GetByCovenantResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Lodgement_ILodgementService_Lod_HORetentionContractCalsavo_GetByCovenantAsync(ByVal request As Lod_HORetentionContractCalsavo_GetByCovenantRequest) As System.Threading.Tasks.Task(Of Lod_HORetentionContractCalsavo_GetByCovenantResponse) Implements ILodgementService.Lod_HORetentionContractCalsavo_GetByCovenantAsync
            Return MyBase.Channel.Lod_HORetentionContractCalsavo_GetByCovenantAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous form; the table is in Lod_HORetentionContractCalsavo_GetByCovenantResult.
        ''' </summary>
        Public Function Lod_HORetentionContractCalsavo_GetByCovenantAsync(ByVal CovenantCode As String) As System.Threading.Tasks.Task(Of Lod_HORetentionContractCalsavo_GetByCovenantResponse)
            Dim inValue As Lod_HORetentionContractCalsavo_GetByCovenantRequest = New Lod_HORetentionContractCalsavo_GetByCovenantRequest()
            inValue.CovenantCode = CovenantCode
            Return CType(Me,ILodgementService).Lod_HORetentionContractCalsavo_GetByCovenantAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Lodgement_ILodgementService_Lod_CovenantsAdvisorRefMapping_GetByCovenant(ByVal request As Lod_CovenantsAdvisorRefMapping_GetByCovenantRequest) As Lod_CovenantsAdvisorRefMapping_GetByCovenantResponse Implements ILodgementService.Lod_CovenantsAdvisorRefMapping_GetByCovenant
            Return MyBase.Channel.Lod_CovenantsAdvisorRefMapping_GetByCovenant(request)
        End Function
        
        ''' <summary>
        ''' Returns the advisor reference mappings for a covenant, in the same table type that
        ''' Lod_CovenantsAdvisorRefMapping_Update accepts.
        ''' </summary>
        Public Function Lod_CovenantsAdvisorRefMapping_GetByCovenant(ByVal CovenantCode As String) As DsProAgyBo.Lod_CovenantsAdvisorRefMappingDataTable
            Dim inValue As Lod_CovenantsAdvisorRefMapping_GetByCovenantRequest = New Lod_CovenantsAdvisorRefMapping_GetByCovenantRequest()
            inValue.CovenantCode = CovenantCode
            Dim retVal As Lod_CovenantsAdvisorRefMapping_GetByCovenantResponse = CType(Me,ILodgementService).Lod_CovenantsAdvisorRefMapping_GetByCovenant(inValue)
            Return retVal.Lod_CovenantsAdvisorRefMapping_GetByCovenantResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Lodgement_ILodgementService_Lod_CovenantsAdvisorRefMapping_GetByCovenantAsync(ByVal request As Lod_CovenantsAdvisorRefMapping_GetByCovenantRequest) As System.Threading.Tasks.Task(Of Lod_CovenantsAdvisorRefMapping_GetByCovenantResponse) Implements ILodgementService.Lod_CovenantsAdvisorRefMapping_GetByCovenantAsync
            Return MyBase.Channel.Lod_CovenantsAdvisorRefMapping_GetByCovenantAsync(request)
        End Function
        
        Public Function Lod_CovenantsAdvisorRefMapping_GetByCovenantAsync(ByVal CovenantCode As String) As System.Threading.Tasks.Task(Of Lod_CovenantsAdvisorRefMapping_GetByCovenantResponse)
            Dim inValue As Lod_CovenantsAdvisorRefMapping_GetByCovenantRequest = New Lod_CovenantsAdvisorRefMapping_GetByCovenantRequest()
            inValue.CovenantCode = CovenantCode
            Return CType(Me,ILodgementService).Lod_CovenantsAdvisorRefMapping_GetByCovenantAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for saving covenants; the wrapper carries both the table and the
        ''' isInsert flag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Lod_Covenants_Update(ByVal request As Lod_Covenants_UpdateRequest) As Lod_Covenants_UpdateResponse Implements ILodgementService.Lod_Covenants_Update
            Return MyBase.Channel.Lod_Covenants_Update(request)
        End Function
        
        ''' <summary>
        ''' The client inspects neither the rows nor isInsert, so whether the rows are inserted or
        ''' updated rests on the caller passing the right flag. CheckIfCovenantCodeExist, near the
        ''' end of this class, returns a Boolean that can be checked first.
        ''' </summary>
        Public Sub Lod_Covenants_Update(ByVal data As DsProAgyBo.Lod_CovenantsDataTable, ByVal isInsert As Boolean)
            Dim inValue As Lod_Covenants_UpdateRequest = New Lod_Covenants_UpdateRequest()
            inValue.data = data
            inValue.isInsert = isInsert
            CType(Me,ILodgementService).Lod_Covenants_Update(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Lod_Covenants_UpdateAsync(ByVal request As Lod_Covenants_UpdateRequest) As System.Threading.Tasks.Task(Of Lod_Covenants_UpdateResponse) Implements ILodgementService.Lod_Covenants_UpdateAsync
            Return MyBase.Channel.Lod_Covenants_UpdateAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous save; the flag and the table travel together in one request.
        ''' </summary>
        Public Function Lod_Covenants_UpdateAsync(ByVal data As DsProAgyBo.Lod_CovenantsDataTable, ByVal isInsert As Boolean) As System.Threading.Tasks.Task(Of Lod_Covenants_UpdateResponse)
            Dim inValue As Lod_Covenants_UpdateRequest = New Lod_Covenants_UpdateRequest()
            inValue.data = data
            inValue.isInsert = isInsert
            Return CType(Me,ILodgementService).Lod_Covenants_UpdateAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Lodgement_ILodgementService_Lod_CovenantBreakdown_Update(ByVal request As Lod_CovenantBreakdown_UpdateRequest) As Lod_CovenantBreakdown_UpdateResponse Implements ILodgementService.Lod_CovenantBreakdown_Update
            Return MyBase.Channel.Lod_CovenantBreakdown_Update(request)
        End Function
        
        ''' <summary>
        ''' Unlike the covenant save, this sends only the table with no insert flag, and discards
        ''' the reply wrapper.
        ''' </summary>
        Public Sub Lod_CovenantBreakdown_Update(ByVal data As DsProAgyBo.Lod_CovenantBreakdownDataTable)
            Dim inValue As Lod_CovenantBreakdown_UpdateRequest = New Lod_CovenantBreakdown_UpdateRequest()
            inValue.data = data
            CType(Me,ILodgementService).Lod_CovenantBreakdown_Update(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Lodgement_ILodgementService_Lod_CovenantBreakdown_UpdateAsync(ByVal request As Lod_CovenantBreakdown_UpdateRequest) As System.Threading.Tasks.Task(Of Lod_CovenantBreakdown_UpdateResponse) Implements ILodgementService.Lod_CovenantBreakdown_UpdateAsync
            Return MyBase.Channel.Lod_CovenantBreakdown_UpdateAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns Task of the breakdown update wrapper; failures appear only through the task.
        ''' </summary>
        Public Function Lod_CovenantBreakdown_UpdateAsync(ByVal data As DsProAgyBo.Lod_CovenantBreakdownDataTable) As System.Threading.Tasks.Task(Of Lod_CovenantBreakdown_UpdateResponse)
            Dim inValue As Lod_CovenantBreakdown_UpdateRequest = New Lod_CovenantBreakdown_UpdateRequest()
            inValue.data = data
            Return CType(Me,ILodgementService).Lod_CovenantBreakdown_UpdateAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Lodgement_ILodgementService_Lod_CovenantsAdvisorRefMapping_Update(ByVal request As Lod_CovenantsAdvisorRefMapping_UpdateRequest) As Lod_CovenantsAdvisorRefMapping_UpdateResponse Implements ILodgementService.Lod_CovenantsAdvisorRefMapping_Update
            Return MyBase.Channel.Lod_CovenantsAdvisorRefMapping_Update(request)
        End Function
        
        ''' <summary>
        ''' Sends the mapping table in one request. Success shows only as the absence of an
        ''' exception.
        ''' </summary>
        Public Sub Lod_CovenantsAdvisorRefMapping_Update(ByVal data As DsProAgyBo.Lod_CovenantsAdvisorRefMappingDataTable)
            Dim inValue As Lod_CovenantsAdvisorRefMapping_UpdateRequest = New Lod_CovenantsAdvisorRefMapping_UpdateRequest()
            inValue.data = data
            CType(Me,ILodgementService).Lod_CovenantsAdvisorRefMapping_Update(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Lodgement_ILodgementService_Lod_CovenantsAdvisorRefMapping_UpdateAsync(ByVal request As Lod_CovenantsAdvisorRefMapping_UpdateRequest) As System.Threading.Tasks.Task(Of Lod_CovenantsAdvisorRefMapping_UpdateResponse) Implements ILodgementService.Lod_CovenantsAdvisorRefMapping_UpdateAsync
            Return MyBase.Channel.Lod_CovenantsAdvisorRefMapping_UpdateAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous mapping update that passes the channel's Task through.
        ''' </summary>
        Public Function Lod_CovenantsAdvisorRefMapping_UpdateAsync(ByVal data As DsProAgyBo.Lod_CovenantsAdvisorRefMappingDataTable) As System.Threading.Tasks.Task(Of Lod_CovenantsAdvisorRefMapping_UpdateResponse)
            Dim inValue As Lod_CovenantsAdvisorRefMapping_UpdateRequest = New Lod_CovenantsAdvisorRefMapping_UpdateRequest()
            inValue.data = data
            Return CType(Me,ILodgementService).Lod_CovenantsAdvisorRefMapping_UpdateAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Lodgement_ILodgementService_Lod_Covenants_Delete(ByVal request As Lod_Covenants_DeleteRequest) As Lod_Covenants_DeleteResponse Implements ILodgementService.Lod_Covenants_Delete
            Return MyBase.Channel.Lod_Covenants_Delete(request)
        End Function
        
        ''' <summary>
        ''' Deletes by covenant code alone, whereas the breakdown and mapping deletes below need
        ''' more key values.
        ''' </summary>
        Public Sub Lod_Covenants_Delete(ByVal CovenantCode As String)
            Dim inValue As Lod_Covenants_DeleteRequest = New Lod_Covenants_DeleteRequest()
            inValue.CovenantCode = CovenantCode
            CType(Me,ILodgementService).Lod_Covenants_Delete(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Lodgement_ILodgementService_Lod_Covenants_DeleteAsync(ByVal request As Lod_Covenants_DeleteRequest) As System.Threading.Tasks.Task(Of Lod_Covenants_DeleteResponse) Implements ILodgementService.Lod_Covenants_DeleteAsync
            Return MyBase.Channel.Lod_Covenants_DeleteAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous covenant delete; the task carries the reply wrapper.
        ''' </summary>
        Public Function Lod_Covenants_DeleteAsync(ByVal CovenantCode As String) As System.Threading.Tasks.Task(Of Lod_Covenants_DeleteResponse)
            Dim inValue As Lod_Covenants_DeleteRequest = New Lod_Covenants_DeleteRequest()
            inValue.CovenantCode = CovenantCode
            Return CType(Me,ILodgementService).Lod_Covenants_DeleteAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Lod_CovenantBreakdown_Delete(ByVal request As Lod_CovenantBreakdown_DeleteRequest) As Lod_CovenantBreakdown_DeleteResponse Implements ILodgementService.Lod_CovenantBreakdown_Delete
            Return MyBase.Channel.Lod_CovenantBreakdown_Delete(request)
        End Function
        
        ''' <summary>
        ''' Sends covenant, level and effective date together as the delete key. The date is a value
        ''' type and is always sent, so a caller that leaves it unset sends Date.MinValue, not an
        ''' empty filter.
        ''' </summary>
        Public Sub Lod_CovenantBreakdown_Delete(ByVal CovenantCode As String, ByVal Level As Short, ByVal EffectiveDate As Date)
            Dim inValue As Lod_CovenantBreakdown_DeleteRequest = New Lod_CovenantBreakdown_DeleteRequest()
            inValue.CovenantCode = CovenantCode
            inValue.Level = Level
            inValue.EffectiveDate = EffectiveDate
            CType(Me,ILodgementService).Lod_CovenantBreakdown_Delete(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Lod_CovenantBreakdown_DeleteAsync(ByVal request As Lod_CovenantBreakdown_DeleteRequest) As System.Threading.Tasks.Task(Of Lod_CovenantBreakdown_DeleteResponse) Implements ILodgementService.Lod_CovenantBreakdown_DeleteAsync
            Return MyBase.Channel.Lod_CovenantBreakdown_DeleteAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous breakdown delete with the same three-part key.
        ''' </summary>
        Public Function Lod_CovenantBreakdown_DeleteAsync(ByVal CovenantCode As String, ByVal Level As Short, ByVal EffectiveDate As Date) As System.Threading.Tasks.Task(Of Lod_CovenantBreakdown_DeleteResponse)
            Dim inValue As Lod_CovenantBreakdown_DeleteRequest = New Lod_CovenantBreakdown_DeleteRequest()
            inValue.CovenantCode = CovenantCode
            inValue.Level = Level
            inValue.EffectiveDate = EffectiveDate
            Return CType(Me,ILodgementService).Lod_CovenantBreakdown_DeleteAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Lod_CovenantsAdvisorRefMapping_Delete(ByVal request As Lod_CovenantsAdvisorRefMapping_DeleteRequest) As Lod_CovenantsAdvisorRefMapping_DeleteResponse Implements ILodgementService.Lod_CovenantsAdvisorRefMapping_Delete
            Return MyBase.Channel.Lod_CovenantsAdvisorRefMapping_Delete(request)
        End Function
        
        ''' <summary>
        ''' Removes a mapping identified by a covenant code and an agent code; both strings are sent
        ''' unchecked.
        ''' </summary>
        Public Sub Lod_CovenantsAdvisorRefMapping_Delete(ByVal CovenantCode As String, ByVal AgentCode As String)
            Dim inValue As Lod_CovenantsAdvisorRefMapping_DeleteRequest = New Lod_CovenantsAdvisorRefMapping_DeleteRequest()
            inValue.CovenantCode = CovenantCode
            inValue.AgentCode = AgentCode
            CType(Me,ILodgementService).Lod_CovenantsAdvisorRefMapping_Delete(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Lod_CovenantsAdvisorRefMapping_DeleteAsync(ByVal request As Lod_CovenantsAdvisorRefMapping_DeleteRequest) As System.Threading.Tasks.Task(Of Lod_CovenantsAdvisorRefMapping_DeleteResponse) Implements ILodgementService.Lod_CovenantsAdvisorRefMapping_DeleteAsync
            Return MyBase.Channel.Lod_CovenantsAdvisorRefMapping_DeleteAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous mapping delete; it returns the reply wrapper task.
        ''' </summary>
        Public Function Lod_CovenantsAdvisorRefMapping_DeleteAsync(ByVal CovenantCode As String, ByVal AgentCode As String) As System.Threading.Tasks.Task(Of Lod_CovenantsAdvisorRefMapping_DeleteResponse)
            Dim inValue As Lod_CovenantsAdvisorRefMapping_DeleteRequest = New Lod_CovenantsAdvisorRefMapping_DeleteRequest()
            inValue.CovenantCode = CovenantCode
            inValue.AgentCode = AgentCode
            Return CType(Me,ILodgementService).Lod_CovenantsAdvisorRefMapping_DeleteAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Lodgement_ILodgementService_Lod_InsertAgentMasterSpecialCalsavo(ByVal request As Lod_InsertAgentMasterSpecialCalsavoRequest) As Lod_InsertAgentMasterSpecialCalsavoResponse Implements ILodgementService.Lod_InsertAgentMasterSpecialCalsavo
            Return MyBase.Channel.Lod_InsertAgentMasterSpecialCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends only a covenant code and ignores the reply, so the caller receives no count or
        ''' status, only an exception on failure.
        ''' </summary>
        Public Sub Lod_InsertAgentMasterSpecialCalsavo(ByVal CovenantCode As String)
            Dim inValue As Lod_InsertAgentMasterSpecialCalsavoRequest = New Lod_InsertAgentMasterSpecialCalsavoRequest()
            inValue.CovenantCode = CovenantCode
            CType(Me,ILodgementService).Lod_InsertAgentMasterSpecialCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Lodgement_ILodgementService_Lod_InsertAgentMasterSpecialCalsavoAsync(ByVal request As Lod_InsertAgentMasterSpecialCalsavoRequest) As System.Threading.Tasks.Task(Of Lod_InsertAgentMasterSpecialCalsavoResponse) Implements ILodgementService.Lod_InsertAgentMasterSpecialCalsavoAsync
            Return MyBase.Channel.Lod_InsertAgentMasterSpecialCalsavoAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous form; awaiting it is the only way to see a fault.
        ''' </summary>
        Public Function Lod_InsertAgentMasterSpecialCalsavoAsync(ByVal CovenantCode As String) As System.Threading.Tasks.Task(Of Lod_InsertAgentMasterSpecialCalsavoResponse)
            Dim inValue As Lod_InsertAgentMasterSpecialCalsavoRequest = New Lod_InsertAgentMasterSpecialCalsavoRequest()
            inValue.CovenantCode = CovenantCode
            Return CType(Me,ILodgementService).Lod_InsertAgentMasterSpecialCalsavoAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The Implements clause binds this prefixed member to the existence check, so the overload
        ''' below goes through the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Lodgement_ILodgementService_CheckIfCovenantCodeExist(ByVal request As CheckIfCovenantCodeExistRequest) As CheckIfCovenantCodeExistResponse Implements ILodgementService.CheckIfCovenantCodeExist
            Return MyBase.Channel.CheckIfCovenantCodeExist(request)
        End Function
        
        ''' <summary>
        ''' Each call is a separate round trip with no caching. Two checks for the same code can
        ''' give different answers if the data changes between them, so the result is only a
        ''' snapshot.
        ''' </summary>
        Public Function CheckIfCovenantCodeExist(ByVal CovenantCode As String) As Boolean
            Dim inValue As CheckIfCovenantCodeExistRequest = New CheckIfCovenantCodeExistRequest()
            inValue.CovenantCode = CovenantCode
            Dim retVal As CheckIfCovenantCodeExistResponse = CType(Me,ILodgementService).CheckIfCovenantCodeExist(inValue)
            ' The Boolean is taken straight from the response wrapper and returned with no further
            ' logic.
            Return retVal.CheckIfCovenantCodeExistResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Lodgement_ILodgementService_CheckIfCovenantCodeExistAsync(ByVal request As CheckIfCovenantCodeExistRequest) As System.Threading.Tasks.Task(Of CheckIfCovenantCodeExistResponse) Implements ILodgementService.CheckIfCovenantCodeExistAsync
            Return MyBase.Channel.CheckIfCovenantCodeExistAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the wrapper task, not a Boolean. The caller reads CheckIfCovenantCodeExistResult
        ''' after awaiting, for example (Await
        ''' client.CheckIfCovenantCodeExistAsync(code)).CheckIfCovenantCodeExistResult.
        ''' </summary>
        Public Function CheckIfCovenantCodeExistAsync(ByVal CovenantCode As String) As System.Threading.Tasks.Task(Of CheckIfCovenantCodeExistResponse)
            Dim inValue As CheckIfCovenantCodeExistRequest = New CheckIfCovenantCodeExistRequest()
            inValue.CovenantCode = CovenantCode
            Return CType(Me,ILodgementService).CheckIfCovenantCodeExistAsync(inValue)
        End Function
    End Class
End Namespace
