' Lets the rest of the program call a remote service with ordinary arguments instead of message
' objects. A visible overload copies its arguments into a generated request object and casts the
' client to IJALVIVIKService, so the call lands on the matching message-contract member. That
' member forwards the request over MyBase.Channel, and the overload then copies the response
' fields back into its return value and any ByRef arguments. GetMaxCycleSeq and
' UpdateSODSequenceTo1 skip the request objects and call the channel directly. Every call shares
' the one channel that ClientBase owns, and no call here catches exceptions, so communication and
' service faults reach the caller unchanged.
Namespace RS_JALVIVIK
    
    ''' <summary>
    ''' Tool-generated WCF client for IJALVIVIKService; edits made here are replaced when the
    ''' service reference is regenerated. The debugger steps over every member here. Most operations
    ''' come in a pair: a hidden member that takes and returns the whole request and response
    ''' messages, and a visible overload that takes plain arguments, builds the request and unpacks
    ''' the response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class JALVIVIKServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_JALVIVIK.IJALVIVIKService)
        Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService
        
        ''' <summary>
        ''' Reads the binding and address from the application configuration, using the endpoint
        ''' element configured for this contract. ClientBase throws if it cannot pick exactly one
        ''' such element, so a program that configures several endpoints for the contract must use a
        ''' constructor that takes a name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the configuration endpoint element by its name attribute. The binding, the address
        ''' and any behaviours all come from that one element.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named element's binding and behaviours but replaces its address with this
        ''' string. ClientBase turns the string into an EndpointAddress, so it must be a well-formed
        ''' absolute URI or construction fails before any call is made.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes a ready-built EndpointAddress, which can carry
        ''' identity and headers as well as the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads no configuration at all. The caller supplies both the binding and the address, for
        ''' example when they are built in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this member from IntelliSense in editors that are set to
        ''' hide advanced members. It can still be called by its prefixed name as well as through
        ''' the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_JALVIVIK_IJALVIVIKService_UpdatePriceUploadCalsavo(ByVal request As PelnoVik.RS_JALVIVIK.UpdatePriceUploadCalsavoRequest) As PelnoVik.RS_JALVIVIK.UpdatePriceUploadCalsavoResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.UpdatePriceUploadCalsavo
            ' The Channel property of ClientBase creates the channel on first use and opens the
            ' client if it is not yet open. Every message-contract member below reaches the
            ' service through this same property.
            Return MyBase.Channel.UpdatePriceUploadCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends a typed price-upload table and returns nothing. The response object from the
        ''' service is dropped, so the caller learns of failure only through an exception thrown by
        ''' the channel.
        ''' </summary>
        Public Sub UpdatePriceUploadCalsavo(ByVal v_DT As dsJALVIVIK.aaDORDAVIOPriceUploadCalsavoDataTable)
            Dim inValue As PelnoVik.RS_JALVIVIK.UpdatePriceUploadCalsavoRequest = New PelnoVik.RS_JALVIVIK.UpdatePriceUploadCalsavoRequest()
            ' The table is stored in the request by reference, and nothing here copies it. It is
            ' serialized only when the channel sends the message, so edits made by the caller
            ' after this method returns do not reach the service.
            inValue.v_DT = v_DT
            ' Casting Me to the interface reaches the message-contract member whatever name it is
            ' implemented under. Here it is implemented as
            ' RS_JALVIVIK_IJALVIVIKService_UpdatePriceUploadCalsavo, so a call by name would pick
            ' the wrong overload or none.
            CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).UpdatePriceUploadCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Unlike the prefixed members, this one is implemented under the same name as the plain
        ''' overload below. Visual Basic tells the two apart by their parameter lists, a single
        ''' request object versus four plain values, so both can be public.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPriceUploadByPks(ByVal request As PelnoVik.RS_JALVIVIK.GetPriceUploadByPksRequest) As PelnoVik.RS_JALVIVIK.GetPriceUploadByPksResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.GetPriceUploadByPks
            Return MyBase.Channel.GetPriceUploadByPks(request)
        End Function
        
        ''' <summary>
        ''' The four values make up the lookup key: function name, path, cycle and process. The
        ''' result is a typed price-upload table from dsJALVIVIK.
        ''' </summary>
        Public Function GetPriceUploadByPks(ByVal v_strFunctionName As String, ByVal v_strPath As String, ByVal v_iCycle As Integer, ByVal v_iProcess As Integer) As dsJALVIVIK.aaDORDAVIOPriceUploadCalsavoDataTable
            ' The four key values are copied field by field. The two integers are value types, so
            ' a cycle or process of 0 is sent as 0 and is never left out of the message.
            Dim inValue As PelnoVik.RS_JALVIVIK.GetPriceUploadByPksRequest = New PelnoVik.RS_JALVIVIK.GetPriceUploadByPksRequest()
            inValue.v_strFunctionName = v_strFunctionName
            inValue.v_strPath = v_strPath
            inValue.v_iCycle = v_iCycle
            inValue.v_iProcess = v_iProcess
            ' Because this member is implemented under its own name, the interface cast resolves
            ' to the public request overload directly above.
            Dim retVal As PelnoVik.RS_JALVIVIK.GetPriceUploadByPksResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).GetPriceUploadByPks(inValue)
            ' Only the result field is read, and the table is passed back exactly as it was
            ' deserialized. Nothing here checks it for Nothing or for being empty.
            Return retVal.GetPriceUploadByPksResult
        End Function
        
        ''' <summary>
        ''' Message-contract member for the eight-value settings query. Like GetPriceUploadByPks, it
        ''' shares its public name with the plain overload that follows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPriceUploadSettingByCommonCriteria(ByVal request As PelnoVik.RS_JALVIVIK.GetPriceUploadSettingByCommonCriteriaRequest) As PelnoVik.RS_JALVIVIK.GetPriceUploadSettingByCommonCriteriaResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.GetPriceUploadSettingByCommonCriteria
            Return MyBase.Channel.GetPriceUploadSettingByCommonCriteria(request)
        End Function
        
        ''' <summary>
        ''' Takes eight filter values. v_sProcess is declared Integer despite its prefix, and
        ''' v_dtLastUploadDate is a non-nullable Date, so every field always holds a value. The
        ''' result has the same table type that GetPriceUploadByPks returns and that
        ''' UpdatePriceUploadCalsavo accepts.
        ''' </summary>
        Public Function GetPriceUploadSettingByCommonCriteria(ByVal v_sFuncName As String, ByVal v_sPath As String, ByVal v_iCycle As Integer, ByVal v_sProcess As Integer, ByVal v_iSequence As Integer, ByVal v_iUseFlag As Integer, ByVal v_iInActive As Integer, ByVal v_dtLastUploadDate As Date) As dsJALVIVIK.aaDORDAVIOPriceUploadCalsavoDataTable
            Dim inValue As PelnoVik.RS_JALVIVIK.GetPriceUploadSettingByCommonCriteriaRequest = New PelnoVik.RS_JALVIVIK.GetPriceUploadSettingByCommonCriteriaRequest()
            inValue.v_sFuncName = v_sFuncName
            inValue.v_sPath = v_sPath
            inValue.v_iCycle = v_iCycle
            inValue.v_sProcess = v_sProcess
            inValue.v_iSequence = v_iSequence
            inValue.v_iUseFlag = v_iUseFlag
            inValue.v_iInActive = v_iInActive
            ' The Date is sent with its time part, because nothing here truncates it. Whether the
            ' service compares by day or by exact moment is decided on the service side.
            inValue.v_dtLastUploadDate = v_dtLastUploadDate
            Dim retVal As PelnoVik.RS_JALVIVIK.GetPriceUploadSettingByCommonCriteriaResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).GetPriceUploadSettingByCommonCriteria(inValue)
            ' The response carries only the table. No ByRef output exists, so the request is never
            ' read back.
            Return retVal.GetPriceUploadSettingByCommonCriteriaResult
        End Function
        
        ''' <summary>
        ''' Prefixed implementation. Because of the prefix, plain code that calls
        ''' GetAllPriceUploadList with an Integer binds only to the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_JALVIVIK_IJALVIVIKService_GetAllPriceUploadList(ByVal request As PelnoVik.RS_JALVIVIK.GetAllPriceUploadListRequest) As PelnoVik.RS_JALVIVIK.GetAllPriceUploadListResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.GetAllPriceUploadList
            Return MyBase.Channel.GetAllPriceUploadList(request)
        End Function
        
        ''' <summary>
        ''' This is the only operation here that returns an untyped DataTable. Callers therefore
        ''' read its columns by name, with no compile-time check of the column names or types.
        ''' </summary>
        Public Function GetAllPriceUploadList(ByVal v_iCycle As Integer) As DataTable
            Dim inValue As PelnoVik.RS_JALVIVIK.GetAllPriceUploadListRequest = New PelnoVik.RS_JALVIVIK.GetAllPriceUploadListRequest()
            inValue.v_iCycle = v_iCycle
            Dim retVal As PelnoVik.RS_JALVIVIK.GetAllPriceUploadListResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).GetAllPriceUploadList(inValue)
            Return retVal.GetAllPriceUploadListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetScriptByCycleNRootID(ByVal request As PelnoVik.RS_JALVIVIK.GetScriptByCycleNRootIDRequest) As PelnoVik.RS_JALVIVIK.GetScriptByCycleNRootIDResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.GetScriptByCycleNRootID
            Return MyBase.Channel.GetScriptByCycleNRootID(request)
        End Function
        
        ''' <summary>
        ''' Filters scripts by cycle and root string. The result is a BoAAASODEODCalsavo table, the
        ''' same type that GetAllScriptList and GetScriptByRootID return and that
        ''' UpdateSequencesCalsavo accepts, so a table read here can be passed to that update
        ''' without conversion.
        ''' </summary>
        Public Function GetScriptByCycleNRootID(ByVal v_iCycle As Integer, ByVal v_sRoot As String) As dsJALVIVIK.BoAAASODEODCalsavoDataTable
            Dim inValue As PelnoVik.RS_JALVIVIK.GetScriptByCycleNRootIDRequest = New PelnoVik.RS_JALVIVIK.GetScriptByCycleNRootIDRequest()
            inValue.v_iCycle = v_iCycle
            inValue.v_sRoot = v_sRoot
            Dim retVal As PelnoVik.RS_JALVIVIK.GetScriptByCycleNRootIDResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).GetScriptByCycleNRootID(inValue)
            Return retVal.GetScriptByCycleNRootIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAllScriptList(ByVal request As PelnoVik.RS_JALVIVIK.GetAllScriptListRequest) As PelnoVik.RS_JALVIVIK.GetAllScriptListResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.GetAllScriptList
            Return MyBase.Channel.GetAllScriptList(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments, but an empty request object is still built and sent, because the
        ''' message-contract member requires one.
        ''' </summary>
        Public Function GetAllScriptList() As dsJALVIVIK.BoAAASODEODCalsavoDataTable
            Dim inValue As PelnoVik.RS_JALVIVIK.GetAllScriptListRequest = New PelnoVik.RS_JALVIVIK.GetAllScriptListRequest()
            Dim retVal As PelnoVik.RS_JALVIVIK.GetAllScriptListResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).GetAllScriptList(inValue)
            Return retVal.GetAllScriptListResult
        End Function
        
        ''' <summary>
        ''' Prefixed implementation of the sequence update. Like UpdatePriceUploadCalsavo, its
        ''' response is not read by the visible overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_JALVIVIK_IJALVIVIKService_UpdateSequencesCalsavo(ByVal request As PelnoVik.RS_JALVIVIK.UpdateSequencesCalsavoRequest) As PelnoVik.RS_JALVIVIK.UpdateSequencesCalsavoResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.UpdateSequencesCalsavo
            Return MyBase.Channel.UpdateSequencesCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends a BoAAASODEODCalsavo table and returns nothing. As with UpdatePriceUploadCalsavo,
        ''' failure shows up only as an exception, and the table is referenced, not copied, until
        ''' the channel serializes it.
        ''' </summary>
        Public Sub UpdateSequencesCalsavo(ByVal v_DT As dsJALVIVIK.BoAAASODEODCalsavoDataTable)
            Dim inValue As PelnoVik.RS_JALVIVIK.UpdateSequencesCalsavoRequest = New PelnoVik.RS_JALVIVIK.UpdateSequencesCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).UpdateSequencesCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_JALVIVIK_IJALVIVIKService_GetCurrentSeqRootScriptIDByCycle(ByVal request As PelnoVik.RS_JALVIVIK.GetCurrentSeqRootScriptIDByCycleRequest) As PelnoVik.RS_JALVIVIK.GetCurrentSeqRootScriptIDByCycleResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.GetCurrentSeqRootScriptIDByCycle
            Return MyBase.Channel.GetCurrentSeqRootScriptIDByCycle(request)
        End Function
        
        ''' <summary>
        ''' Takes only the cycle and returns a single String. Its type matches the v_sRootScriptID
        ''' parameter of GetCycleInfoByCycleRootScriptID and GetCycleScriptListByCycleRootScriptID.
        ''' </summary>
        Public Function GetCurrentSeqRootScriptIDByCycle(ByVal v_iCycle As Integer) As String
            Dim inValue As PelnoVik.RS_JALVIVIK.GetCurrentSeqRootScriptIDByCycleRequest = New PelnoVik.RS_JALVIVIK.GetCurrentSeqRootScriptIDByCycleRequest()
            inValue.v_iCycle = v_iCycle
            Dim retVal As PelnoVik.RS_JALVIVIK.GetCurrentSeqRootScriptIDByCycleResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).GetCurrentSeqRootScriptIDByCycle(inValue)
            Return retVal.GetCurrentSeqRootScriptIDByCycleResult
        End Function
        
        ''' <summary>
        ''' Message-contract member whose request and response both carry the six r_ fields. The
        ''' overload below fills them on the way out and reads them on the way back.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCycleInfoByCycleRootScriptID(ByVal request As PelnoVik.RS_JALVIVIK.GetCycleInfoByCycleRootScriptIDRequest) As PelnoVik.RS_JALVIVIK.GetCycleInfoByCycleRootScriptIDResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.GetCycleInfoByCycleRootScriptID
            Return MyBase.Channel.GetCycleInfoByCycleRootScriptID(request)
        End Function
        
        ''' <summary>
        ''' A Sub with six ByRef outputs and no return value. Each output is first copied into the
        ''' request, so the caller's current values travel to the service, and is then overwritten
        ''' from the response.
        ''' </summary>
        Public Sub GetCycleInfoByCycleRootScriptID(ByVal v_iCycle As Integer, ByVal v_sRootScriptID As String, ByRef r_dtBusinessDate As Date, ByRef r_iCurrentSeq As Integer, ByRef r_iCurrentItem As Integer, ByRef r_iTotItem As Integer, ByRef r_sDesc As String, ByRef r_sEODFlag As String)
            Dim inValue As PelnoVik.RS_JALVIVIK.GetCycleInfoByCycleRootScriptIDRequest = New PelnoVik.RS_JALVIVIK.GetCycleInfoByCycleRootScriptIDRequest()
            inValue.v_iCycle = v_iCycle
            inValue.v_sRootScriptID = v_sRootScriptID
            inValue.r_dtBusinessDate = r_dtBusinessDate
            inValue.r_iCurrentSeq = r_iCurrentSeq
            inValue.r_iCurrentItem = r_iCurrentItem
            inValue.r_iTotItem = r_iTotItem
            inValue.r_sDesc = r_sDesc
            inValue.r_sEODFlag = r_sEODFlag
            ' If this call throws, none of the six ByRef variables changes, because every
            ' write-back comes after it.
            Dim retVal As PelnoVik.RS_JALVIVIK.GetCycleInfoByCycleRootScriptIDResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).GetCycleInfoByCycleRootScriptID(inValue)
            ' Each assignment replaces the caller's variable outright. For example, an
            ' r_iCurrentSeq passed in as 5 ends up holding whatever value the response carries,
            ' even if the service left that field at its default.
            r_dtBusinessDate = retVal.r_dtBusinessDate
            r_iCurrentSeq = retVal.r_iCurrentSeq
            r_iCurrentItem = retVal.r_iCurrentItem
            r_iTotItem = retVal.r_iTotItem
            r_sDesc = retVal.r_sDesc
            r_sEODFlag = retVal.r_sEODFlag
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCycleScriptListByCycleRootScriptID(ByVal request As PelnoVik.RS_JALVIVIK.GetCycleScriptListByCycleRootScriptIDRequest) As PelnoVik.RS_JALVIVIK.GetCycleScriptListByCycleRootScriptIDResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.GetCycleScriptListByCycleRootScriptID
            Return MyBase.Channel.GetCycleScriptListByCycleRootScriptID(request)
        End Function
        
        ''' <summary>
        ''' Same cycle-plus-root pair as GetCycleInfoByCycleRootScriptID, but the result is a typed
        ''' list table instead of ByRef values.
        ''' </summary>
        Public Function GetCycleScriptListByCycleRootScriptID(ByVal v_iCycle As Integer, ByVal v_sRootScriptID As String) As dsJALVIVIK.sp_GetCycleScriptListByCycleRootScriptIDDataTable
            Dim inValue As PelnoVik.RS_JALVIVIK.GetCycleScriptListByCycleRootScriptIDRequest = New PelnoVik.RS_JALVIVIK.GetCycleScriptListByCycleRootScriptIDRequest()
            inValue.v_iCycle = v_iCycle
            inValue.v_sRootScriptID = v_sRootScriptID
            Dim retVal As PelnoVik.RS_JALVIVIK.GetCycleScriptListByCycleRootScriptIDResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).GetCycleScriptListByCycleRootScriptID(inValue)
            Return retVal.GetCycleScriptListByCycleRootScriptIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCycleDesc(ByVal request As PelnoVik.RS_JALVIVIK.GetCycleDescRequest) As PelnoVik.RS_JALVIVIK.GetCycleDescResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.GetCycleDesc
            Return MyBase.Channel.GetCycleDesc(request)
        End Function
        
        ''' <summary>
        ''' Cycle and sequence go as two Integers, and the description comes back as a single String
        ''' from the response.
        ''' </summary>
        Public Function GetCycleDesc(ByVal v_iCycle As Integer, ByVal v_iSeq As Integer) As String
            Dim inValue As PelnoVik.RS_JALVIVIK.GetCycleDescRequest = New PelnoVik.RS_JALVIVIK.GetCycleDescRequest()
            inValue.v_iCycle = v_iCycle
            inValue.v_iSeq = v_iSeq
            Dim retVal As PelnoVik.RS_JALVIVIK.GetCycleDescResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).GetCycleDesc(inValue)
            Return retVal.GetCycleDescResult
        End Function
        
        ''' <summary>
        ''' Has no message-contract pair. The interface member takes the two ByRef integers itself,
        ''' and the channel proxy writes the values from the reply back into them, so after the call
        ''' both hold what the service returned.
        ''' </summary>
        Public Sub GetMaxCycleSeq(ByRef r_iCycle1 As Integer, ByRef r_iCycle2 As Integer) Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.GetMaxCycleSeq
            MyBase.Channel.GetMaxCycleSeq(r_iCycle1, r_iCycle2)
        End Sub
        
        ''' <summary>
        ''' Message-contract member for the cycle check. Its response holds both the Boolean result
        ''' and r_sErrMesg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CycleSODCheck(ByVal request As PelnoVik.RS_JALVIVIK.CycleSODCheckRequest) As PelnoVik.RS_JALVIVIK.CycleSODCheckResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.CycleSODCheck
            Return MyBase.Channel.CycleSODCheck(request)
        End Function
        
        ''' <summary>
        ''' v_bEod is sent as given, and r_sErrMesg goes out with the request. The Boolean result
        ''' and the message come from the same response, so the message is overwritten whether the
        ''' result is True or False.
        ''' </summary>
        Public Function CycleSODCheck(ByVal v_iCycle As Integer, ByVal v_bEod As Boolean, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.CycleSODCheckRequest = New PelnoVik.RS_JALVIVIK.CycleSODCheckRequest()
            inValue.v_iCycle = v_iCycle
            inValue.v_bEod = v_bEod
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As PelnoVik.RS_JALVIVIK.CycleSODCheckResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).CycleSODCheck(inValue)
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.CycleSODCheckResult
        End Function
        
        ''' <summary>
        ''' Has no message-contract pair and returns nothing. The cycle is sent by value straight
        ''' over the channel, so the only sign of failure is an exception from that call.
        ''' </summary>
        Public Sub UpdateSODSequenceTo1(ByVal v_iCycle As Integer) Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.UpdateSODSequenceTo1
            MyBase.Channel.UpdateSODSequenceTo1(v_iCycle)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetValReturn(ByVal request As PelnoVik.RS_JALVIVIK.GetValReturnRequest) As PelnoVik.RS_JALVIVIK.GetValReturnResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.GetValReturn
            Return MyBase.Channel.GetValReturn(request)
        End Function
        
        ''' <summary>
        ''' Fifteen inputs go by value and six outputs go ByRef. The outputs are copied into the
        ''' request before the call and overwritten after it, and the Boolean result is a response
        ''' field separate from r_dValReturn.
        ''' </summary>
        Public Function GetValReturn(ByVal v_sPrdType As String, ByVal v_dtBizDate As Date, ByVal v_dtLstBizDate As Date, ByVal v_dtPurchaseDate As Date, ByVal v_sMstID As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dCurMVFC As Double, ByVal v_dCurLstMVFC As Double, ByVal v_dCurrUFV As Double, ByVal v_dYTM As Double, ByVal v_dCostFC As Double, ByVal v_dAccruedInterest As Double, ByVal v_dMstUnrealGainsStock As Double, ByVal v_dMstUnrealGainsExchg As Double, ByRef r_dIncome As Double, ByRef r_dRealGain As Double, ByRef r_dRealGainFx As Double, ByRef r_dUnRealGainStock As Double, ByRef r_dUnrealGainExchg As Double, ByRef r_dValReturn As Double) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.GetValReturnRequest = New PelnoVik.RS_JALVIVIK.GetValReturnRequest()
            inValue.v_sPrdType = v_sPrdType
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_dtLstBizDate = v_dtLstBizDate
            inValue.v_dtPurchaseDate = v_dtPurchaseDate
            inValue.v_sMstID = v_sMstID
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            ' The Double values are sent as they are. The client does no rounding, range or NaN
            ' checking, so a v_dYTM of 0.05 reaches the service as exactly that Double.
            inValue.v_dCurMVFC = v_dCurMVFC
            inValue.v_dCurLstMVFC = v_dCurLstMVFC
            inValue.v_dCurrUFV = v_dCurrUFV
            inValue.v_dYTM = v_dYTM
            inValue.v_dCostFC = v_dCostFC
            inValue.v_dAccruedInterest = v_dAccruedInterest
            inValue.v_dMstUnrealGainsStock = v_dMstUnrealGainsStock
            inValue.v_dMstUnrealGainsExchg = v_dMstUnrealGainsExchg
            ' The starting values of the six r_d variables are sent too, so callers should not
            ' rely on the service ignoring them.
            inValue.r_dIncome = r_dIncome
            inValue.r_dRealGain = r_dRealGain
            inValue.r_dRealGainFx = r_dRealGainFx
            inValue.r_dUnRealGainStock = r_dUnRealGainStock
            inValue.r_dUnrealGainExchg = r_dUnrealGainExchg
            inValue.r_dValReturn = r_dValReturn
            Dim retVal As PelnoVik.RS_JALVIVIK.GetValReturnResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).GetValReturn(inValue)
            ' The six write-backs run only after the response exists. An exception therefore
            ' leaves every r_d variable at the value the caller passed in.
            r_dIncome = retVal.r_dIncome
            r_dRealGain = retVal.r_dRealGain
            r_dRealGainFx = retVal.r_dRealGainFx
            r_dUnRealGainStock = retVal.r_dUnRealGainStock
            r_dUnrealGainExchg = retVal.r_dUnrealGainExchg
            r_dValReturn = retVal.r_dValReturn
            ' The Boolean comes from GetValReturnResult, not from any of the six outputs. A True
            ' result with zero outputs and a False result with non-zero outputs are both possible
            ' as far as this code goes.
            Return retVal.GetValReturnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundGLCode(ByVal request As PelnoVik.RS_JALVIVIK.GetFundGLCodeRequest) As PelnoVik.RS_JALVIVIK.GetFundGLCodeResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.GetFundGLCode
            Return MyBase.Channel.GetFundGLCode(request)
        End Function
        
        ''' <summary>
        ''' Takes a start and an end date for the range together with fund and GL code filters. The
        ''' result uses the roll-TB check table type from dsJALVIVIK.
        ''' </summary>
        Public Function GetFundGLCode(ByVal v_vaCOID As String, ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_qFundCode As String, ByVal v_GLCode As String) As dsJALVIVIK.sp_SYSAdvanceRollTBCheckDataTable
            ' v_vaCOID is sent first, exactly as given. The date range goes as two separate Dates
            ' with no order check here, so a start date later than the end date still reaches the
            ' service.
            Dim inValue As PelnoVik.RS_JALVIVIK.GetFundGLCodeRequest = New PelnoVik.RS_JALVIVIK.GetFundGLCodeRequest()
            inValue.v_vaCOID = v_vaCOID
            inValue.v_dtStart = v_dtStart
            inValue.v_dtEnd = v_dtEnd
            inValue.v_qFundCode = v_qFundCode
            inValue.v_GLCode = v_GLCode
            Dim retVal As PelnoVik.RS_JALVIVIK.GetFundGLCodeResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).GetFundGLCode(inValue)
            ' The result is a table from dsJALVIVIK, and no check on it is done here.
            Return retVal.GetFundGLCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_JALVIVIK_IJALVIVIKService_CheckTranMV(ByVal request As PelnoVik.RS_JALVIVIK.CheckTranMVRequest) As PelnoVik.RS_JALVIVIK.CheckTranMVResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.CheckTranMV
            Return MyBase.Channel.CheckTranMV(request)
        End Function
        
        ''' <summary>
        ''' The only input is the business date. The result type comes from the DsProRskMo dataset,
        ''' not dsJALVIVIK.
        ''' </summary>
        Public Function CheckTranMV(ByVal v_dtBizDate As Date) As DsProRskMo.sp_GetTranMVCheckDataTable
            Dim inValue As PelnoVik.RS_JALVIVIK.CheckTranMVRequest = New PelnoVik.RS_JALVIVIK.CheckTranMVRequest()
            ' Only the Date is sent, time part included, because nothing here truncates it.
            inValue.v_dtBizDate = v_dtBizDate
            Dim retVal As PelnoVik.RS_JALVIVIK.CheckTranMVResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).CheckTranMV(inValue)
            Return retVal.CheckTranMVResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckNAV(ByVal request As PelnoVik.RS_JALVIVIK.CheckNAVRequest) As PelnoVik.RS_JALVIVIK.CheckNAVResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.CheckNAV
            Return MyBase.Channel.CheckNAV(request)
        End Function
        
        ''' <summary>
        ''' Two value dates and a fund code. No check here keeps v_dtLstValueDate before
        ''' v_dtValueDate, and the result is a table from DsProGenUp, not dsJALVIVIK.
        ''' </summary>
        Public Function CheckNAV(ByVal v_dtValueDate As Date, ByVal v_dtLstValueDate As Date, ByVal v_sFundCode As String) As DsProGenUp.sp_BoNAVCheckDataTable
            Dim inValue As PelnoVik.RS_JALVIVIK.CheckNAVRequest = New PelnoVik.RS_JALVIVIK.CheckNAVRequest()
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_dtLstValueDate = v_dtLstValueDate
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_JALVIVIK.CheckNAVResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).CheckNAV(inValue)
            Return retVal.CheckNAVResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckPendingSettlement(ByVal request As PelnoVik.RS_JALVIVIK.CheckPendingSettlementRequest) As PelnoVik.RS_JALVIVIK.CheckPendingSettlementResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.CheckPendingSettlement
            Return MyBase.Channel.CheckPendingSettlement(request)
        End Function
        
        ''' <summary>
        ''' A pay date and a company ID string are sent. The result table comes from DsProGenBo.
        ''' </summary>
        Public Function CheckPendingSettlement(ByVal v_dtPayDate As Date, ByVal v_sCompanyID As String) As DsProGenBo.sp_CheckPendingSettlementDataTable
            Dim inValue As PelnoVik.RS_JALVIVIK.CheckPendingSettlementRequest = New PelnoVik.RS_JALVIVIK.CheckPendingSettlementRequest()
            inValue.v_dtPayDate = v_dtPayDate
            inValue.v_sCompanyID = v_sCompanyID
            Dim retVal As PelnoVik.RS_JALVIVIK.CheckPendingSettlementResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).CheckPendingSettlement(inValue)
            Return retVal.CheckPendingSettlementResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCheckHolding(ByVal request As PelnoVik.RS_JALVIVIK.GetCheckHoldingRequest) As PelnoVik.RS_JALVIVIK.GetCheckHoldingResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.GetCheckHolding
            Return MyBase.Channel.GetCheckHolding(request)
        End Function
        
        ''' <summary>
        ''' v_dtLstAccDate comes before v_dtAccDate, the opposite order to CheckNAV, where the
        ''' current date comes first. Both parameters are Dates, so swapping positional arguments
        ''' still compiles but sends the dates reversed.
        ''' </summary>
        Public Function GetCheckHolding(ByVal v_dtLstAccDate As Date, ByVal v_dtAccDate As Date, ByVal v_sFundCode As String) As DsProGenBo.sp_BoHoldingCheckDataTable
            Dim inValue As PelnoVik.RS_JALVIVIK.GetCheckHoldingRequest = New PelnoVik.RS_JALVIVIK.GetCheckHoldingRequest()
            inValue.v_dtLstAccDate = v_dtLstAccDate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_JALVIVIK.GetCheckHoldingResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).GetCheckHolding(inValue)
            Return retVal.GetCheckHoldingResult
        End Function
        
        ''' <summary>
        ''' Prefixed implementation. The visible GetCorpEvtcheck below is the only name plain code
        ''' binds to with a Date argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_JALVIVIK_IJALVIVIKService_GetCorpEvtcheck(ByVal request As PelnoVik.RS_JALVIVIK.GetCorpEvtcheckRequest) As PelnoVik.RS_JALVIVIK.GetCorpEvtcheckResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.GetCorpEvtcheck
            Return MyBase.Channel.GetCorpEvtcheck(request)
        End Function
        
        ''' <summary>
        ''' One accounting date goes in, and a DsProGenUp table comes out.
        ''' </summary>
        Public Function GetCorpEvtcheck(ByVal v_dtAccDate As Date) As DsProGenUp.sp_CorpEvtCheck2SecurityExerciseDataTable
            Dim inValue As PelnoVik.RS_JALVIVIK.GetCorpEvtcheckRequest = New PelnoVik.RS_JALVIVIK.GetCorpEvtcheckRequest()
            inValue.v_dtAccDate = v_dtAccDate
            Dim retVal As PelnoVik.RS_JALVIVIK.GetCorpEvtcheckResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).GetCorpEvtcheck(inValue)
            Return retVal.GetCorpEvtcheckResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenSODEODExcp(ByVal request As PelnoVik.RS_JALVIVIK.GenSODEODExcpRequest) As PelnoVik.RS_JALVIVIK.GenSODEODExcpResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.GenSODEODExcp
            Return MyBase.Channel.GenSODEODExcp(request)
        End Function
        
        ''' <summary>
        ''' The four ByRef counters come before v_iCycle, unlike most methods here, so positional
        ''' callers must put the cycle last. The counters are sent and then overwritten, and the
        ''' String result is a separate response field.
        ''' </summary>
        Public Function GenSODEODExcp(ByRef r_iWarn As Integer, ByRef r_iCritcal As Integer, ByRef r_iIncompleteVal As Integer, ByRef r_iLstAvailVal As Integer, ByVal v_iCycle As Integer) As String
            Dim inValue As PelnoVik.RS_JALVIVIK.GenSODEODExcpRequest = New PelnoVik.RS_JALVIVIK.GenSODEODExcpRequest()
            inValue.r_iWarn = r_iWarn
            inValue.r_iCritcal = r_iCritcal
            inValue.r_iIncompleteVal = r_iIncompleteVal
            inValue.r_iLstAvailVal = r_iLstAvailVal
            inValue.v_iCycle = v_iCycle
            Dim retVal As PelnoVik.RS_JALVIVIK.GenSODEODExcpResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).GenSODEODExcp(inValue)
            ' All four counters are replaced from the response. A caller that adds up counts
            ' across several calls must keep its own running totals, because the value passed in
            ' is lost.
            r_iWarn = retVal.r_iWarn
            r_iCritcal = retVal.r_iCritcal
            r_iIncompleteVal = retVal.r_iIncompleteVal
            r_iLstAvailVal = retVal.r_iLstAvailVal
            Return retVal.GenSODEODExcpResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetValuationCheck(ByVal request As PelnoVik.RS_JALVIVIK.GetValuationCheckRequest) As PelnoVik.RS_JALVIVIK.GetValuationCheckResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.GetValuationCheck
            Return MyBase.Channel.GetValuationCheck(request)
        End Function
        
        ''' <summary>
        ''' Sends date, fund code and cycle in that order. GetIncompleteValList takes the same three
        ''' kinds of value with the fund code first, so argument lists cannot be carried over
        ''' between the two in the same order.
        ''' </summary>
        Public Function GetValuationCheck(ByVal v_dtValDate As Date, ByVal v_sFundCode As String, ByVal v_iCycle As Integer) As DsProGenUp.sp_BoValuationCheckDataTable
            Dim inValue As PelnoVik.RS_JALVIVIK.GetValuationCheckRequest = New PelnoVik.RS_JALVIVIK.GetValuationCheckRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_iCycle = v_iCycle
            Dim retVal As PelnoVik.RS_JALVIVIK.GetValuationCheckResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).GetValuationCheck(inValue)
            Return retVal.GetValuationCheckResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetIncompleteValList(ByVal request As PelnoVik.RS_JALVIVIK.GetIncompleteValListRequest) As PelnoVik.RS_JALVIVIK.GetIncompleteValListResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.GetIncompleteValList
            Return MyBase.Channel.GetIncompleteValList(request)
        End Function
        
        ''' <summary>
        ''' Fund code comes first, then the value date and the cycle. The result table comes from
        ''' DsProGenUp.
        ''' </summary>
        Public Function GetIncompleteValList(ByVal v_sFundCode As String, ByVal v_dtValueDate As Date, ByVal v_iCycle As Integer) As DsProGenUp.pvLorvoVexPositionMstHstSelectIncompleteValListDataTable
            Dim inValue As PelnoVik.RS_JALVIVIK.GetIncompleteValListRequest = New PelnoVik.RS_JALVIVIK.GetIncompleteValListRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_iCycle = v_iCycle
            Dim retVal As PelnoVik.RS_JALVIVIK.GetIncompleteValListResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).GetIncompleteValList(inValue)
            Return retVal.GetIncompleteValListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ChkUpdCycleSeq(ByVal request As PelnoVik.RS_JALVIVIK.ChkUpdCycleSeqRequest) As PelnoVik.RS_JALVIVIK.ChkUpdCycleSeqResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.ChkUpdCycleSeq
            Return MyBase.Channel.ChkUpdCycleSeq(request)
        End Function
        
        ''' <summary>
        ''' opt_bReval is a required parameter despite its prefix, so every call must supply it.
        ''' r_sMesg is sent and then replaced, and the Integer result comes from its own response
        ''' field.
        ''' </summary>
        Public Function ChkUpdCycleSeq(ByVal v_iCycle As Integer, ByVal v_sScriptID As String, ByVal v_bUpd As Boolean, ByRef r_sMesg As String, ByVal opt_bReval As Boolean) As Integer
            Dim inValue As PelnoVik.RS_JALVIVIK.ChkUpdCycleSeqRequest = New PelnoVik.RS_JALVIVIK.ChkUpdCycleSeqRequest()
            inValue.v_iCycle = v_iCycle
            inValue.v_sScriptID = v_sScriptID
            inValue.v_bUpd = v_bUpd
            inValue.r_sMesg = r_sMesg
            inValue.opt_bReval = opt_bReval
            Dim retVal As PelnoVik.RS_JALVIVIK.ChkUpdCycleSeqResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).ChkUpdCycleSeq(inValue)
            r_sMesg = retVal.r_sMesg
            Return retVal.ChkUpdCycleSeqResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckEODFlag(ByVal request As PelnoVik.RS_JALVIVIK.CheckEODFlagRequest) As PelnoVik.RS_JALVIVIK.CheckEODFlagResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.CheckEODFlag
            Return MyBase.Channel.CheckEODFlag(request)
        End Function
        
        ''' <summary>
        ''' The message parameter is named r_sMeg, and the request and response fields carry the
        ''' same name, so renaming it means touching both message types.
        ''' </summary>
        Public Function CheckEODFlag(ByVal v_iCycle As Integer, ByRef r_sMeg As String) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.CheckEODFlagRequest = New PelnoVik.RS_JALVIVIK.CheckEODFlagRequest()
            inValue.v_iCycle = v_iCycle
            inValue.r_sMeg = r_sMeg
            Dim retVal As PelnoVik.RS_JALVIVIK.CheckEODFlagResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).CheckEODFlag(inValue)
            ' The message is replaced from the response before the Boolean is returned, whichever
            ' value that Boolean has.
            r_sMeg = retVal.r_sMeg
            Return retVal.CheckEODFlagResult
        End Function
        
        ''' <summary>
        ''' Prefixed implementation of the process-type lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_JALVIVIK_IJALVIVIKService_GetSODEODProcessTypeDesc(ByVal request As PelnoVik.RS_JALVIVIK.GetSODEODProcessTypeDescRequest) As PelnoVik.RS_JALVIVIK.GetSODEODProcessTypeDescResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.GetSODEODProcessTypeDesc
            Return MyBase.Channel.GetSODEODProcessTypeDesc(request)
        End Function
        
        ''' <summary>
        ''' The process type ID is sent as a string. Results use the process-type table from
        ''' dsJALVIVIK.
        ''' </summary>
        Public Function GetSODEODProcessTypeDesc(ByVal v_sProcessTypeID As String) As dsJALVIVIK.BoAAASODEODProcessTypeCalsavoDataTable
            ' The same String process type ID is taken by GetAdHocSODEODListByProcessID and
            ' SaveSODEODAdHocCalsavo.
            Dim inValue As PelnoVik.RS_JALVIVIK.GetSODEODProcessTypeDescRequest = New PelnoVik.RS_JALVIVIK.GetSODEODProcessTypeDescRequest()
            inValue.v_sProcessTypeID = v_sProcessTypeID
            Dim retVal As PelnoVik.RS_JALVIVIK.GetSODEODProcessTypeDescResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).GetSODEODProcessTypeDesc(inValue)
            Return retVal.GetSODEODProcessTypeDescResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_JALVIVIK_IJALVIVIKService_GetAdHocSODEODListByProcessID(ByVal request As PelnoVik.RS_JALVIVIK.GetAdHocSODEODListByProcessIDRequest) As PelnoVik.RS_JALVIVIK.GetAdHocSODEODListByProcessIDResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.GetAdHocSODEODListByProcessID
            Return MyBase.Channel.GetAdHocSODEODListByProcessID(request)
        End Function
        
        ''' <summary>
        ''' Returns a typed pBoAAASODEODAdHocCalsavo table. Typed dataset tables derive from
        ''' DataTable, so such a table can be passed to SaveSODEODAdHocCalsavo without conversion.
        ''' </summary>
        Public Function GetAdHocSODEODListByProcessID(ByVal v_sProcessTypeID As String) As dsJALVIVIK.pBoAAASODEODAdHocCalsavoDataTable
            Dim inValue As PelnoVik.RS_JALVIVIK.GetAdHocSODEODListByProcessIDRequest = New PelnoVik.RS_JALVIVIK.GetAdHocSODEODListByProcessIDRequest()
            inValue.v_sProcessTypeID = v_sProcessTypeID
            Dim retVal As PelnoVik.RS_JALVIVIK.GetAdHocSODEODListByProcessIDResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).GetAdHocSODEODListByProcessID(inValue)
            Return retVal.GetAdHocSODEODListByProcessIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveSODEODAdHocCalsavo(ByVal request As PelnoVik.RS_JALVIVIK.SaveSODEODAdHocCalsavoRequest) As PelnoVik.RS_JALVIVIK.SaveSODEODAdHocCalsavoResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.SaveSODEODAdHocCalsavo
            Return MyBase.Channel.SaveSODEODAdHocCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Takes an untyped DataTable, unlike UpdateSequencesCalsavo and UpdatePriceUploadCalsavo, so
        ''' nothing here checks the columns before the table is sent. The Boolean result reports the
        ''' save outcome from the service.
        ''' </summary>
        Public Function SaveSODEODAdHocCalsavo(ByVal v_DT As DataTable, ByVal v_sProcessTypeID As String) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.SaveSODEODAdHocCalsavoRequest = New PelnoVik.RS_JALVIVIK.SaveSODEODAdHocCalsavoRequest()
            inValue.v_DT = v_DT
            ' The process type ID travels next to the table in the same request.
            inValue.v_sProcessTypeID = v_sProcessTypeID
            Dim retVal As PelnoVik.RS_JALVIVIK.SaveSODEODAdHocCalsavoResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).SaveSODEODAdHocCalsavo(inValue)
            Return retVal.SaveSODEODAdHocCalsavoResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_JALVIVIK_IJALVIVIKService_GetScriptByRootID(ByVal request As PelnoVik.RS_JALVIVIK.GetScriptByRootIDRequest) As PelnoVik.RS_JALVIVIK.GetScriptByRootIDResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.GetScriptByRootID
            Return MyBase.Channel.GetScriptByRootID(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type as GetScriptByCycleNRootID but filters by the root string
        ''' alone.
        ''' </summary>
        Public Function GetScriptByRootID(ByVal v_sRoot As String) As dsJALVIVIK.BoAAASODEODCalsavoDataTable
            Dim inValue As PelnoVik.RS_JALVIVIK.GetScriptByRootIDRequest = New PelnoVik.RS_JALVIVIK.GetScriptByRootIDRequest()
            inValue.v_sRoot = v_sRoot
            Dim retVal As PelnoVik.RS_JALVIVIK.GetScriptByRootIDResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).GetScriptByRootID(inValue)
            Return retVal.GetScriptByRootIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportTmpNorrotorDeut(ByVal request As PelnoVik.RS_JALVIVIK.ImportTmpNorrotorDeutRequest) As PelnoVik.RS_JALVIVIK.ImportTmpNorrotorDeutResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.ImportTmpNorrotorDeut
            Return MyBase.Channel.ImportTmpNorrotorDeut(request)
        End Function
        
        ''' <summary>
        ''' The same pattern is shared by nine imports in this class: this one,
        ''' ImportTmpNorrotorCIMB, ImportNorrotorNAVIntoPriceCalsavo, ImportTmpNorrotorSCB,
        ''' ImportTmpNorrotorSCBNAV, ImportTmpNorrotorSCBERate and the three ImportTmpBRAVODEXDeut
        ''' methods. Each takes one business date, sends and replaces two message strings, and
        ''' returns a Boolean.
        ''' </summary>
        Public Function ImportTmpNorrotorDeut(ByVal v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.ImportTmpNorrotorDeutRequest = New PelnoVik.RS_JALVIVIK.ImportTmpNorrotorDeutRequest()
            inValue.v_dtBoBizDate = v_dtBoBizDate
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As PelnoVik.RS_JALVIVIK.ImportTmpNorrotorDeutResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).ImportTmpNorrotorDeut(inValue)
            ' Both strings are overwritten whether the result is True or False. They keep the
            ' caller's values only when the call throws.
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.ImportTmpNorrotorDeutResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportTmpNorrotorCIMB(ByVal request As PelnoVik.RS_JALVIVIK.ImportTmpNorrotorCIMBRequest) As PelnoVik.RS_JALVIVIK.ImportTmpNorrotorCIMBResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.ImportTmpNorrotorCIMB
            Return MyBase.Channel.ImportTmpNorrotorCIMB(request)
        End Function
        
        ''' <summary>
        ''' Same date-plus-two-messages pattern as ImportTmpNorrotorDeut. Only the request and
        ''' response types differ.
        ''' </summary>
        Public Function ImportTmpNorrotorCIMB(ByVal v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.ImportTmpNorrotorCIMBRequest = New PelnoVik.RS_JALVIVIK.ImportTmpNorrotorCIMBRequest()
            inValue.v_dtBoBizDate = v_dtBoBizDate
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As PelnoVik.RS_JALVIVIK.ImportTmpNorrotorCIMBResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).ImportTmpNorrotorCIMB(inValue)
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.ImportTmpNorrotorCIMBResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportNorrotorNAVIntoPriceCalsavo(ByVal request As PelnoVik.RS_JALVIVIK.ImportNorrotorNAVIntoPriceCalsavoRequest) As PelnoVik.RS_JALVIVIK.ImportNorrotorNAVIntoPriceCalsavoResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.ImportNorrotorNAVIntoPriceCalsavo
            Return MyBase.Channel.ImportNorrotorNAVIntoPriceCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Same pattern again. The Boolean comes from ImportNorrotorNAVIntoPriceCalsavoResult,
        ''' separately from the two messages.
        ''' </summary>
        Public Function ImportNorrotorNAVIntoPriceCalsavo(ByVal v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.ImportNorrotorNAVIntoPriceCalsavoRequest = New PelnoVik.RS_JALVIVIK.ImportNorrotorNAVIntoPriceCalsavoRequest()
            inValue.v_dtBoBizDate = v_dtBoBizDate
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As PelnoVik.RS_JALVIVIK.ImportNorrotorNAVIntoPriceCalsavoResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).ImportNorrotorNAVIntoPriceCalsavo(inValue)
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.ImportNorrotorNAVIntoPriceCalsavoResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportShariahReclassTrn(ByVal request As PelnoVik.RS_JALVIVIK.ImportShariahReclassTrnRequest) As PelnoVik.RS_JALVIVIK.ImportShariahReclassTrnResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.ImportShariahReclassTrn
            Return MyBase.Channel.ImportShariahReclassTrn(request)
        End Function
        
        ''' <summary>
        ''' bUpdStatic has no v_ prefix but is still an ordinary by-value input, sent next to the
        ''' index string. The two messages follow the same send-then-replace pattern as the imports
        ''' above.
        ''' </summary>
        Public Function ImportShariahReclassTrn(ByVal v_sSCIndex As String, ByVal bUpdStatic As Boolean, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.ImportShariahReclassTrnRequest = New PelnoVik.RS_JALVIVIK.ImportShariahReclassTrnRequest()
            inValue.v_sSCIndex = v_sSCIndex
            inValue.bUpdStatic = bUpdStatic
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As PelnoVik.RS_JALVIVIK.ImportShariahReclassTrnResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).ImportShariahReclassTrn(inValue)
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.ImportShariahReclassTrnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportCcyRatesSELDALIX(ByVal request As PelnoVik.RS_JALVIVIK.ImportCcyRatesSELDALIXRequest) As PelnoVik.RS_JALVIVIK.ImportCcyRatesSELDALIXResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.ImportCcyRatesSELDALIX
            Return MyBase.Channel.ImportCcyRatesSELDALIX(request)
        End Function
        
        ''' <summary>
        ''' The cycle, the file string and the process go before the two ByRef messages, and
        ''' dtReUploadPriceDate comes last. The date is a required Date, so it is always sent.
        ''' </summary>
        Public Function ImportCcyRatesSELDALIX(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String, ByVal v_iProcess As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String, ByVal dtReUploadPriceDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.ImportCcyRatesSELDALIXRequest = New PelnoVik.RS_JALVIVIK.ImportCcyRatesSELDALIXRequest()
            inValue.v_iCycle = v_iCycle
            inValue.v_sLocaNFile = v_sLocaNFile
            inValue.v_iProcess = v_iProcess
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            inValue.dtReUploadPriceDate = dtReUploadPriceDate
            Dim retVal As PelnoVik.RS_JALVIVIK.ImportCcyRatesSELDALIXResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).ImportCcyRatesSELDALIX(inValue)
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.ImportCcyRatesSELDALIXResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportUOBMStarFiles(ByVal request As PelnoVik.RS_JALVIVIK.ImportUOBMStarFilesRequest) As PelnoVik.RS_JALVIVIK.ImportUOBMStarFilesResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.ImportUOBMStarFiles
            Return MyBase.Channel.ImportUOBMStarFiles(request)
        End Function
        
        ''' <summary>
        ''' Takes no input apart from the two ByRef messages, whose starting values are still sent
        ''' with the request.
        ''' </summary>
        Public Function ImportUOBMStarFiles(ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.ImportUOBMStarFilesRequest = New PelnoVik.RS_JALVIVIK.ImportUOBMStarFilesRequest()
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As PelnoVik.RS_JALVIVIK.ImportUOBMStarFilesResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).ImportUOBMStarFiles(inValue)
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.ImportUOBMStarFilesResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateUploadStaticNPriceFromMStar(ByVal request As PelnoVik.RS_JALVIVIK.UpdateUploadStaticNPriceFromMStarRequest) As PelnoVik.RS_JALVIVIK.UpdateUploadStaticNPriceFromMStarResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.UpdateUploadStaticNPriceFromMStar
            Return MyBase.Channel.UpdateUploadStaticNPriceFromMStar(request)
        End Function
        
        ''' <summary>
        ''' Same two-message shape as ImportUOBMStarFiles, with its own request and response types.
        ''' </summary>
        Public Function UpdateUploadStaticNPriceFromMStar(ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.UpdateUploadStaticNPriceFromMStarRequest = New PelnoVik.RS_JALVIVIK.UpdateUploadStaticNPriceFromMStarRequest()
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As PelnoVik.RS_JALVIVIK.UpdateUploadStaticNPriceFromMStarResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).UpdateUploadStaticNPriceFromMStar(inValue)
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.UpdateUploadStaticNPriceFromMStarResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CalcNPostMarginInterestByDateRange(ByVal request As PelnoVik.RS_JALVIVIK.CalcNPostMarginInterestByDateRangeRequest) As PelnoVik.RS_JALVIVIK.CalcNPostMarginInterestByDateRangeResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.CalcNPostMarginInterestByDateRange
            Return MyBase.Channel.CalcNPostMarginInterestByDateRange(request)
        End Function
        
        ''' <summary>
        ''' These parameters have no v_ prefix, and the request fields share their plain names.
        ''' dtStart and dtEnd are sent with no order check, and only r_sErrMesg comes back, with no
        ''' success message.
        ''' </summary>
        Public Function CalcNPostMarginInterestByDateRange(ByVal dtStart As Date, ByVal dtEnd As Date, ByVal FundCode As String, ByVal iCycle As Integer, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.CalcNPostMarginInterestByDateRangeRequest = New PelnoVik.RS_JALVIVIK.CalcNPostMarginInterestByDateRangeRequest()
            inValue.dtStart = dtStart
            inValue.dtEnd = dtEnd
            inValue.FundCode = FundCode
            inValue.iCycle = iCycle
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As PelnoVik.RS_JALVIVIK.CalcNPostMarginInterestByDateRangeResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).CalcNPostMarginInterestByDateRange(inValue)
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.CalcNPostMarginInterestByDateRangeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PriceReUploadSvc(ByVal request As PelnoVik.RS_JALVIVIK.PriceReUploadSvcRequest) As PelnoVik.RS_JALVIVIK.PriceReUploadSvcResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.PriceReUploadSvc
            Return MyBase.Channel.PriceReUploadSvc(request)
        End Function
        
        ''' <summary>
        ''' Sends the function name, the path and the price date, then replaces both messages from
        ''' the response. The Boolean result is read last.
        ''' </summary>
        Public Function PriceReUploadSvc(ByVal v_sFunctionName As String, ByVal v_sPath As String, ByVal v_dtPriceDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.PriceReUploadSvcRequest = New PelnoVik.RS_JALVIVIK.PriceReUploadSvcRequest()
            inValue.v_sFunctionName = v_sFunctionName
            inValue.v_sPath = v_sPath
            inValue.v_dtPriceDate = v_dtPriceDate
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As PelnoVik.RS_JALVIVIK.PriceReUploadSvcResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).PriceReUploadSvc(inValue)
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.PriceReUploadSvcResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ArchAAUTFRSPOrderHst(ByVal request As PelnoVik.RS_JALVIVIK.ArchAAUTFRSPOrderHstRequest) As PelnoVik.RS_JALVIVIK.ArchAAUTFRSPOrderHstResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.ArchAAUTFRSPOrderHst
            Return MyBase.Channel.ArchAAUTFRSPOrderHst(request)
        End Function
        
        ''' <summary>
        ''' The ByRef messages are named r_sRtnMesg and r_sRtnErr here, matching their request and
        ''' response fields, instead of the r_sMesg and r_sErrMesg pair used elsewhere.
        ''' </summary>
        Public Function ArchAAUTFRSPOrderHst(ByRef r_sRtnMesg As String, ByRef r_sRtnErr As String) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.ArchAAUTFRSPOrderHstRequest = New PelnoVik.RS_JALVIVIK.ArchAAUTFRSPOrderHstRequest()
            inValue.r_sRtnMesg = r_sRtnMesg
            inValue.r_sRtnErr = r_sRtnErr
            Dim retVal As PelnoVik.RS_JALVIVIK.ArchAAUTFRSPOrderHstResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).ArchAAUTFRSPOrderHst(inValue)
            r_sRtnMesg = retVal.r_sRtnMesg
            r_sRtnErr = retVal.r_sRtnErr
            Return retVal.ArchAAUTFRSPOrderHstResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportTmpNorrotorSCB(ByVal request As PelnoVik.RS_JALVIVIK.ImportTmpNorrotorSCBRequest) As PelnoVik.RS_JALVIVIK.ImportTmpNorrotorSCBResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.ImportTmpNorrotorSCB
            Return MyBase.Channel.ImportTmpNorrotorSCB(request)
        End Function
        
        ''' <summary>
        ''' Same date-plus-two-messages shape as ImportTmpNorrotorDeut. Only the operation invoked on
        ''' the service differs.
        ''' </summary>
        Public Function ImportTmpNorrotorSCB(ByVal v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.ImportTmpNorrotorSCBRequest = New PelnoVik.RS_JALVIVIK.ImportTmpNorrotorSCBRequest()
            inValue.v_dtBoBizDate = v_dtBoBizDate
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As PelnoVik.RS_JALVIVIK.ImportTmpNorrotorSCBResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).ImportTmpNorrotorSCB(inValue)
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.ImportTmpNorrotorSCBResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportTmpBRAVODEXDeutNAV(ByVal request As PelnoVik.RS_JALVIVIK.ImportTmpBRAVODEXDeutNAVRequest) As PelnoVik.RS_JALVIVIK.ImportTmpBRAVODEXDeutNAVResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.ImportTmpBRAVODEXDeutNAV
            Return MyBase.Channel.ImportTmpBRAVODEXDeutNAV(request)
        End Function
        
        ''' <summary>
        ''' Date-plus-two-messages pattern, here for the NAV variant of the ImportTmpBRAVODEXDeut
        ''' imports.
        ''' </summary>
        Public Function ImportTmpBRAVODEXDeutNAV(ByVal v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.ImportTmpBRAVODEXDeutNAVRequest = New PelnoVik.RS_JALVIVIK.ImportTmpBRAVODEXDeutNAVRequest()
            inValue.v_dtBoBizDate = v_dtBoBizDate
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As PelnoVik.RS_JALVIVIK.ImportTmpBRAVODEXDeutNAVResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).ImportTmpBRAVODEXDeutNAV(inValue)
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.ImportTmpBRAVODEXDeutNAVResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportTmpBRAVODEXDeutFundFigure(ByVal request As PelnoVik.RS_JALVIVIK.ImportTmpBRAVODEXDeutFundFigureRequest) As PelnoVik.RS_JALVIVIK.ImportTmpBRAVODEXDeutFundFigureResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.ImportTmpBRAVODEXDeutFundFigure
            Return MyBase.Channel.ImportTmpBRAVODEXDeutFundFigure(request)
        End Function
        
        ''' <summary>
        ''' Same pattern, here for the fund-figure variant. Only the operation invoked on the
        ''' service differs.
        ''' </summary>
        Public Function ImportTmpBRAVODEXDeutFundFigure(ByVal v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.ImportTmpBRAVODEXDeutFundFigureRequest = New PelnoVik.RS_JALVIVIK.ImportTmpBRAVODEXDeutFundFigureRequest()
            inValue.v_dtBoBizDate = v_dtBoBizDate
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As PelnoVik.RS_JALVIVIK.ImportTmpBRAVODEXDeutFundFigureResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).ImportTmpBRAVODEXDeutFundFigure(inValue)
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.ImportTmpBRAVODEXDeutFundFigureResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportTmpBRAVODEXDeutPVR(ByVal request As PelnoVik.RS_JALVIVIK.ImportTmpBRAVODEXDeutPVRRequest) As PelnoVik.RS_JALVIVIK.ImportTmpBRAVODEXDeutPVRResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.ImportTmpBRAVODEXDeutPVR
            Return MyBase.Channel.ImportTmpBRAVODEXDeutPVR(request)
        End Function
        
        ''' <summary>
        ''' Same pattern, here for the PVR variant. Messages are replaced only after the response
        ''' arrives.
        ''' </summary>
        Public Function ImportTmpBRAVODEXDeutPVR(ByVal v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.ImportTmpBRAVODEXDeutPVRRequest = New PelnoVik.RS_JALVIVIK.ImportTmpBRAVODEXDeutPVRRequest()
            inValue.v_dtBoBizDate = v_dtBoBizDate
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As PelnoVik.RS_JALVIVIK.ImportTmpBRAVODEXDeutPVRResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).ImportTmpBRAVODEXDeutPVR(inValue)
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.ImportTmpBRAVODEXDeutPVRResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportTmpNorrotorSCBNAV(ByVal request As PelnoVik.RS_JALVIVIK.ImportTmpNorrotorSCBNAVRequest) As PelnoVik.RS_JALVIVIK.ImportTmpNorrotorSCBNAVResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.ImportTmpNorrotorSCBNAV
            Return MyBase.Channel.ImportTmpNorrotorSCBNAV(request)
        End Function
        
        ''' <summary>
        ''' Same pattern, using the ImportTmpNorrotorSCBNAV request and response types.
        ''' </summary>
        Public Function ImportTmpNorrotorSCBNAV(ByVal v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.ImportTmpNorrotorSCBNAVRequest = New PelnoVik.RS_JALVIVIK.ImportTmpNorrotorSCBNAVRequest()
            inValue.v_dtBoBizDate = v_dtBoBizDate
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As PelnoVik.RS_JALVIVIK.ImportTmpNorrotorSCBNAVResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).ImportTmpNorrotorSCBNAV(inValue)
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.ImportTmpNorrotorSCBNAVResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportTmpNorrotorSCBERate(ByVal request As PelnoVik.RS_JALVIVIK.ImportTmpNorrotorSCBERateRequest) As PelnoVik.RS_JALVIVIK.ImportTmpNorrotorSCBERateResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.ImportTmpNorrotorSCBERate
            Return MyBase.Channel.ImportTmpNorrotorSCBERate(request)
        End Function
        
        ''' <summary>
        ''' Same pattern, using the ImportTmpNorrotorSCBERate request and response types.
        ''' </summary>
        Public Function ImportTmpNorrotorSCBERate(ByVal v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.ImportTmpNorrotorSCBERateRequest = New PelnoVik.RS_JALVIVIK.ImportTmpNorrotorSCBERateRequest()
            inValue.v_dtBoBizDate = v_dtBoBizDate
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As PelnoVik.RS_JALVIVIK.ImportTmpNorrotorSCBERateResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).ImportTmpNorrotorSCBERate(inValue)
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.ImportTmpNorrotorSCBERateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportMIDENOBlackOutVeto(ByVal request As PelnoVik.RS_JALVIVIK.ImportMIDENOBlackOutVetoRequest) As PelnoVik.RS_JALVIVIK.ImportMIDENOBlackOutVetoResponse Implements PelnoVik.RS_JALVIVIK.IJALVIVIKService.ImportMIDENOBlackOutVeto
            Return MyBase.Channel.ImportMIDENOBlackOutVeto(request)
        End Function
        
        ''' <summary>
        ''' Same shape as ImportCcyRatesSELDALIX. The trailing ov_dtReUploadPriceDate is required
        ''' despite its prefix, and Nothing sends Date.MinValue.
        ''' </summary>
        Public Function ImportMIDENOBlackOutVeto(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String, ByVal v_iProcess As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String, ByVal ov_dtReUploadPriceDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.ImportMIDENOBlackOutVetoRequest = New PelnoVik.RS_JALVIVIK.ImportMIDENOBlackOutVetoRequest()
            inValue.v_iCycle = v_iCycle
            inValue.v_sLocaNFile = v_sLocaNFile
            inValue.v_iProcess = v_iProcess
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            ' The request field also carries the ov_ prefix, so renaming the parameter changes
            ' nothing in the message, while renaming the field means regenerating the service
            ' reference.
            inValue.ov_dtReUploadPriceDate = ov_dtReUploadPriceDate
            Dim retVal As PelnoVik.RS_JALVIVIK.ImportMIDENOBlackOutVetoResponse = CType(Me,PelnoVik.RS_JALVIVIK.IJALVIVIKService).ImportMIDENOBlackOutVeto(inValue)
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.ImportMIDENOBlackOutVetoResult
        End Function
    End Class
End Namespace
