' Declares the WCF service contract for a lodgement service. Each operation appears twice: once as
' a blocking method and once as a Task-returning twin with the same Action and ReplyAction, so
' both reach the same server operation. Most operations send one request object and return one
' response object. The delete-by-id, matching and rematching calls instead send plain numbers and
' return nothing. Only the blocking members declare the typed ServiceFault and switch message and
' fault serialization to XmlSerializer. Option Strict and Option Explicit require explicit
' conversions and declarations throughout.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization


Namespace RS_Lodgement
    
    ''' <summary>
    ''' WCF looks up ConfigurationName in the contract attribute of endpoint configuration. An
    ''' endpoint element must name "RS_Lodgement.ILodgementService" exactly, otherwise creating a
    ''' channel by configuration throws because no matching endpoint is found.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_Lodgement.ILodgementService")>  _
    Public Interface ILodgementService
        
        ''' <summary>
        ''' The FaultContract lets the server return a ServiceFault detail, which the caller catches
        ''' as FaultException(Of ServiceFault) rather than a plain FaultException. Its Name and
        ''' Namespace must match the fault element the server emits, or the detail cannot be read.
        ''' With SupportFaults set to true, XmlSerializerFormat uses XmlSerializer instead of
        ''' DataContractSerializer for the request, the response and that fault detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_Main_Get", ReplyAction:="http://tempuri.org/ILodgementService/Lod_Main_GetResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.PelnoVik.RS_Lodgement.ServiceFault), Action:="http://tempuri.org/ILodgementService/Lod_Main_GetServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Lod_Main_Get(ByVal request As Lod_Main_GetRequest) As Lod_Main_GetResponse
        
        ''' <summary>
        ''' This twin carries the same Action and ReplyAction as Lod_Main_Get, so WCF pairs them as
        ''' one operation. If a same-named sync/async pair differs in its action strings, WCF
        ''' rejects the contract when it loads. The Task completes with the response, or faults with
        ''' the exception the blocking call would have thrown.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_Main_Get", ReplyAction:="http://tempuri.org/ILodgementService/Lod_Main_GetResponse")>  _
        Function Lod_Main_GetAsync(ByVal request As Lod_Main_GetRequest) As System.Threading.Tasks.Task(Of Lod_Main_GetResponse)
        
        ''' <summary>
        ''' The server dispatches on the Action string, not the method name. Renaming this method is
        ''' harmless to the wire format, but editing its Action or ReplyAction breaks the link to
        ''' the server operation. Faults and serialization follow the same rules as Lod_Main_Get.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_TranUpload_Get", ReplyAction:="http://tempuri.org/ILodgementService/Lod_TranUpload_GetResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.PelnoVik.RS_Lodgement.ServiceFault), Action:="http://tempuri.org/ILodgementService/Lod_TranUpload_GetServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Lod_TranUpload_Get(ByVal request As Lod_TranUpload_GetRequest) As Lod_TranUpload_GetResponse
        
        ''' <summary>
        ''' Awaiting this twin, instead of calling Lod_TranUpload_Get, frees the calling thread
        ''' while the reply is pending. The request object and the response type are the same as in
        ''' the blocking member.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_TranUpload_Get", ReplyAction:="http://tempuri.org/ILodgementService/Lod_TranUpload_GetResponse")>  _
        Function Lod_TranUpload_GetAsync(ByVal request As Lod_TranUpload_GetRequest) As System.Threading.Tasks.Task(Of Lod_TranUpload_GetResponse)
        
        ''' <summary>
        ''' The update travels as a single request object and returns a response object. A
        ''' ServiceFault from the server surfaces as FaultException(Of ServiceFault) through this
        ''' blocking call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_TranUpload_Update", ReplyAction:="http://tempuri.org/ILodgementService/Lod_TranUpload_UpdateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.PelnoVik.RS_Lodgement.ServiceFault), Action:="http://tempuri.org/ILodgementService/Lod_TranUpload_UpdateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Lod_TranUpload_Update(ByVal request As Lod_TranUpload_UpdateRequest) As Lod_TranUpload_UpdateResponse
        
        ''' <summary>
        ''' The action strings are identical to Lod_TranUpload_Update's. Both members must be edited
        ''' together, or the pairing check fails when the contract is built.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_TranUpload_Update", ReplyAction:="http://tempuri.org/ILodgementService/Lod_TranUpload_UpdateResponse")>  _
        Function Lod_TranUpload_UpdateAsync(ByVal request As Lod_TranUpload_UpdateRequest) As System.Threading.Tasks.Task(Of Lod_TranUpload_UpdateResponse)
        
        ''' <summary>
        ''' This operation takes a bare Integer instead of a request object. Because parameters are
        ''' wrapped by operation name, LodId becomes the element name inside the message body, so
        ''' renaming it changes what the server receives. It is a Sub but not marked IsOneWay, so
        ''' the caller still waits for the reply, and a ServiceFault still arrives as an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_TranUpload_Delete", ReplyAction:="http://tempuri.org/ILodgementService/Lod_TranUpload_DeleteResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.PelnoVik.RS_Lodgement.ServiceFault), Action:="http://tempuri.org/ILodgementService/Lod_TranUpload_DeleteServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub Lod_TranUpload_Delete(ByVal LodId As Integer)
        
        ''' <summary>
        ''' A plain Task is returned because the operation has no result; its completion only means
        ''' the reply arrived. The parameter name and type must stay the same as the blocking
        ''' member's, since both describe one message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_TranUpload_Delete", ReplyAction:="http://tempuri.org/ILodgementService/Lod_TranUpload_DeleteResponse")>  _
        Function Lod_TranUpload_DeleteAsync(ByVal LodId As Integer) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' There are no arguments, so the request carries only the operation wrapper. The caller
        ''' blocks until the server replies, bounded by the binding's send timeout, after which the
        ''' client throws TimeoutException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_PerformMatching", ReplyAction:="http://tempuri.org/ILodgementService/Lod_PerformMatchingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.PelnoVik.RS_Lodgement.ServiceFault), Action:="http://tempuri.org/ILodgementService/Lod_PerformMatchingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub Lod_PerformMatching()
        
        ''' <summary>
        ''' This Task version gives the same wait without blocking a thread. A timeout or
        ''' ServiceFault is rethrown when the Task is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_PerformMatching", ReplyAction:="http://tempuri.org/ILodgementService/Lod_PerformMatchingResponse")>  _
        Function Lod_PerformMatchingAsync() As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' v_sLodID is Long, while LodId in Lod_TranUpload_Delete is Integer. An id such as
        ''' 3,000,000,000, which exceeds Integer.MaxValue of 2,147,483,647, can be sent here but not
        ''' to that delete call. The parameter name is the element name on the wire, so it stays as
        ''' it stands.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_PerformReMatchingByID", ReplyAction:="http://tempuri.org/ILodgementService/Lod_PerformReMatchingByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.PelnoVik.RS_Lodgement.ServiceFault), Action:="http://tempuri.org/ILodgementService/Lod_PerformReMatchingByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub Lod_PerformReMatchingByID(ByVal v_sLodID As Long)
        
        ''' <summary>
        ''' The parameter must keep the same Long type and name as Lod_PerformReMatchingByID,
        ''' because both members map to one message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_PerformReMatchingByID", ReplyAction:="http://tempuri.org/ILodgementService/Lod_PerformReMatchingByIDResponse")>  _
        Function Lod_PerformReMatchingByIDAsync(ByVal v_sLodID As Long) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' The insert sends one request object and returns one response object. Whatever the server
        ''' returns after inserting comes back only through that response type, and failures arrive
        ''' as ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_Main_Insert", ReplyAction:="http://tempuri.org/ILodgementService/Lod_Main_InsertResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.PelnoVik.RS_Lodgement.ServiceFault), Action:="http://tempuri.org/ILodgementService/Lod_Main_InsertServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Lod_Main_Insert(ByVal request As Lod_Main_InsertRequest) As Lod_Main_InsertResponse
        
        ''' <summary>
        ''' This is the awaitable form of Lod_Main_Insert with matching action strings, so the
        ''' server cannot tell which of the two the client used.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_Main_Insert", ReplyAction:="http://tempuri.org/ILodgementService/Lod_Main_InsertResponse")>  _
        Function Lod_Main_InsertAsync(ByVal request As Lod_Main_InsertRequest) As System.Threading.Tasks.Task(Of Lod_Main_InsertResponse)
        
        ''' <summary>
        ''' Unlike Lod_TranUpload_Delete, this delete uses request and response objects instead of a
        ''' bare id. Callers therefore build a Lod_Main_DeleteRequest rather than passing a number.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_Main_Delete", ReplyAction:="http://tempuri.org/ILodgementService/Lod_Main_DeleteResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.PelnoVik.RS_Lodgement.ServiceFault), Action:="http://tempuri.org/ILodgementService/Lod_Main_DeleteServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Lod_Main_Delete(ByVal request As Lod_Main_DeleteRequest) As Lod_Main_DeleteResponse
        
        ''' <summary>
        ''' The action strings must mirror Lod_Main_Delete's exactly for WCF to treat the two as one
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_Main_Delete", ReplyAction:="http://tempuri.org/ILodgementService/Lod_Main_DeleteResponse")>  _
        Function Lod_Main_DeleteAsync(ByVal request As Lod_Main_DeleteRequest) As System.Threading.Tasks.Task(Of Lod_Main_DeleteResponse)
        
        ''' <summary>
        ''' The filter criteria travel inside the request object. Adding a criterion therefore means
        ''' changing that request type on both sides, not this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_Covenants_GetByFilter", ReplyAction:="http://tempuri.org/ILodgementService/Lod_Covenants_GetByFilterResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.PelnoVik.RS_Lodgement.ServiceFault), Action:="http://tempuri.org/ILodgementService/Lod_Covenants_GetByFilterServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Lod_Covenants_GetByFilter(ByVal request As Lod_Covenants_GetByFilterRequest) As Lod_Covenants_GetByFilterResponse
        
        ''' <summary>
        ''' This twin resolves to the same server operation as Lod_Covenants_GetByFilter. Only the
        ''' thread behaviour on the client differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_Covenants_GetByFilter", ReplyAction:="http://tempuri.org/ILodgementService/Lod_Covenants_GetByFilterResponse")>  _
        Function Lod_Covenants_GetByFilterAsync(ByVal request As Lod_Covenants_GetByFilterRequest) As System.Threading.Tasks.Task(Of Lod_Covenants_GetByFilterResponse)
        
        ''' <summary>
        ''' The fault Action is split across two literals joined with &amp; and a line continuation.
        ''' The compiler concatenates them into one constant without inserting characters, so any
        ''' edit must keep the joined text identical to the server's fault action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_CovenantBreakdown_GetByCovenant", ReplyAction:="http://tempuri.org/ILodgementService/Lod_CovenantBreakdown_GetByCovenantResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.PelnoVik.RS_Lodgement.ServiceFault), Action:="http://tempuri.org/ILodgementService/Lod_CovenantBreakdown_GetByCovenantServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Lod_CovenantBreakdown_GetByCovenant(ByVal request As Lod_CovenantBreakdown_GetByCovenantRequest) As Lod_CovenantBreakdown_GetByCovenantResponse
        
        ''' <summary>
        ''' The ReplyAction here is written on one line but must equal the joined value used by the
        ''' blocking member.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_CovenantBreakdown_GetByCovenant", ReplyAction:="http://tempuri.org/ILodgementService/Lod_CovenantBreakdown_GetByCovenantResponse")>  _
        Function Lod_CovenantBreakdown_GetByCovenantAsync(ByVal request As Lod_CovenantBreakdown_GetByCovenantRequest) As System.Threading.Tasks.Task(Of Lod_CovenantBreakdown_GetByCovenantResponse)
        
        ''' <summary>
        ''' This is the same fault and serializer setup as the by-covenant breakdown query. The
        ''' split fault Action again forms a single string once the two literals are joined.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_CovenantBreakdown_GetByLevel", ReplyAction:="http://tempuri.org/ILodgementService/Lod_CovenantBreakdown_GetByLevelResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.PelnoVik.RS_Lodgement.ServiceFault), Action:="http://tempuri.org/ILodgementService/Lod_CovenantBreakdown_GetByLevelServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Lod_CovenantBreakdown_GetByLevel(ByVal request As Lod_CovenantBreakdown_GetByLevelRequest) As Lod_CovenantBreakdown_GetByLevelResponse
        
        ''' <summary>
        ''' Paired with Lod_CovenantBreakdown_GetByLevel through identical Action and ReplyAction
        ''' values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_CovenantBreakdown_GetByLevel", ReplyAction:="http://tempuri.org/ILodgementService/Lod_CovenantBreakdown_GetByLevelResponse")>  _
        Function Lod_CovenantBreakdown_GetByLevelAsync(ByVal request As Lod_CovenantBreakdown_GetByLevelRequest) As System.Threading.Tasks.Task(Of Lod_CovenantBreakdown_GetByLevelResponse)
        
        ''' <summary>
        ''' Both the ReplyAction and the fault Action are split across continuation lines. Each
        ''' concatenated result, not either fragment, is the value WCF uses.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_HORetentionContractCalsavo_GetByCovenant", ReplyAction:="http://tempuri.org/ILodgementService/Lod_HORetentionContractCalsavo_GetByCovenantRespo"& _ 
            "nse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.PelnoVik.RS_Lodgement.ServiceFault), Action:="http://tempuri.org/ILodgementService/Lod_HORetentionContractCalsavo_GetByCovenantServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Lod_HORetentionContractCalsavo_GetByCovenant(ByVal request As Lod_HORetentionContractCalsavo_GetByCovenantRequest) As Lod_HORetentionContractCalsavo_GetByCovenantResponse
        
        ''' <summary>
        ''' The ReplyAction is split the same way as on the blocking member. The two joined strings
        ''' must stay equal for the pair to load.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_HORetentionContractCalsavo_GetByCovenant", ReplyAction:="http://tempuri.org/ILodgementService/Lod_HORetentionContractCalsavo_GetByCovenantRespo"& _ 
            "nse")>  _
        Function Lod_HORetentionContractCalsavo_GetByCovenantAsync(ByVal request As Lod_HORetentionContractCalsavo_GetByCovenantRequest) As System.Threading.Tasks.Task(Of Lod_HORetentionContractCalsavo_GetByCovenantResponse)
        
        ''' <summary>
        ''' This lookup follows the same request and response pattern. Its ReplyAction and fault
        ''' Action are each built from two concatenated literals.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_CovenantsAdvisorRefMapping_GetByCovenant", ReplyAction:="http://tempuri.org/ILodgementService/Lod_CovenantsAdvisorRefMapping_GetByCovenant"& _ 
            "Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.PelnoVik.RS_Lodgement.ServiceFault), Action:="http://tempuri.org/ILodgementService/Lod_CovenantsAdvisorRefMapping_GetByCovenantSe"& _ 
            "rviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Lod_CovenantsAdvisorRefMapping_GetByCovenant(ByVal request As Lod_CovenantsAdvisorRefMapping_GetByCovenantRequest) As Lod_CovenantsAdvisorRefMapping_GetByCovenantResponse
        
        ''' <summary>
        ''' This twin repeats the split ReplyAction of the blocking member. Changing one fragment
        ''' without the other breaks the pairing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_CovenantsAdvisorRefMapping_GetByCovenant", ReplyAction:="http://tempuri.org/ILodgementService/Lod_CovenantsAdvisorRefMapping_GetByCovenant"& _ 
            "Response")>  _
        Function Lod_CovenantsAdvisorRefMapping_GetByCovenantAsync(ByVal request As Lod_CovenantsAdvisorRefMapping_GetByCovenantRequest) As System.Threading.Tasks.Task(Of Lod_CovenantsAdvisorRefMapping_GetByCovenantResponse)
        
        ''' <summary>
        ''' The update is sent as one request object. Any server-side rejection comes back as a
        ''' ServiceFault, because the fault contract is declared here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_Covenants_Update", ReplyAction:="http://tempuri.org/ILodgementService/Lod_Covenants_UpdateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.PelnoVik.RS_Lodgement.ServiceFault), Action:="http://tempuri.org/ILodgementService/Lod_Covenants_UpdateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Lod_Covenants_Update(ByVal request As Lod_Covenants_UpdateRequest) As Lod_Covenants_UpdateResponse
        
        ''' <summary>
        ''' This is the awaitable form of Lod_Covenants_Update, and it shares that member's action
        ''' strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_Covenants_Update", ReplyAction:="http://tempuri.org/ILodgementService/Lod_Covenants_UpdateResponse")>  _
        Function Lod_Covenants_UpdateAsync(ByVal request As Lod_Covenants_UpdateRequest) As System.Threading.Tasks.Task(Of Lod_Covenants_UpdateResponse)
        
        ''' <summary>
        ''' The breakdown update uses the same request and response style. Its fault Action fits on
        ''' one line, so no concatenation is involved.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_CovenantBreakdown_Update", ReplyAction:="http://tempuri.org/ILodgementService/Lod_CovenantBreakdown_UpdateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.PelnoVik.RS_Lodgement.ServiceFault), Action:="http://tempuri.org/ILodgementService/Lod_CovenantBreakdown_UpdateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Lod_CovenantBreakdown_Update(ByVal request As Lod_CovenantBreakdown_UpdateRequest) As Lod_CovenantBreakdown_UpdateResponse
        
        ''' <summary>
        ''' This twin maps to the same server operation as Lod_CovenantBreakdown_Update.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_CovenantBreakdown_Update", ReplyAction:="http://tempuri.org/ILodgementService/Lod_CovenantBreakdown_UpdateResponse")>  _
        Function Lod_CovenantBreakdown_UpdateAsync(ByVal request As Lod_CovenantBreakdown_UpdateRequest) As System.Threading.Tasks.Task(Of Lod_CovenantBreakdown_UpdateResponse)
        
        ''' <summary>
        ''' The advisor mapping update has a fault Action split into two literals. The concatenated
        ''' string must match the server's fault action for the typed detail to be recognised.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_CovenantsAdvisorRefMapping_Update", ReplyAction:="http://tempuri.org/ILodgementService/Lod_CovenantsAdvisorRefMapping_UpdateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.PelnoVik.RS_Lodgement.ServiceFault), Action:="http://tempuri.org/ILodgementService/Lod_CovenantsAdvisorRefMapping_UpdateServiceF"& _ 
            "aultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Lod_CovenantsAdvisorRefMapping_Update(ByVal request As Lod_CovenantsAdvisorRefMapping_UpdateRequest) As Lod_CovenantsAdvisorRefMapping_UpdateResponse
        
        ''' <summary>
        ''' This twin's ReplyAction is a single literal equal to the blocking member's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_CovenantsAdvisorRefMapping_Update", ReplyAction:="http://tempuri.org/ILodgementService/Lod_CovenantsAdvisorRefMapping_UpdateResponse")>  _
        Function Lod_CovenantsAdvisorRefMapping_UpdateAsync(ByVal request As Lod_CovenantsAdvisorRefMapping_UpdateRequest) As System.Threading.Tasks.Task(Of Lod_CovenantsAdvisorRefMapping_UpdateResponse)
        
        ''' <summary>
        ''' The covenant delete uses request and response objects, as Lod_Main_Delete does, not a
        ''' bare id.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_Covenants_Delete", ReplyAction:="http://tempuri.org/ILodgementService/Lod_Covenants_DeleteResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.PelnoVik.RS_Lodgement.ServiceFault), Action:="http://tempuri.org/ILodgementService/Lod_Covenants_DeleteServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Lod_Covenants_Delete(ByVal request As Lod_Covenants_DeleteRequest) As Lod_Covenants_DeleteResponse
        
        ''' <summary>
        ''' This twin carries the same action strings as Lod_Covenants_Delete.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_Covenants_Delete", ReplyAction:="http://tempuri.org/ILodgementService/Lod_Covenants_DeleteResponse")>  _
        Function Lod_Covenants_DeleteAsync(ByVal request As Lod_Covenants_DeleteRequest) As System.Threading.Tasks.Task(Of Lod_Covenants_DeleteResponse)
        
        ''' <summary>
        ''' The breakdown delete declares the usual ServiceFault and XmlSerializer settings on the
        ''' blocking member only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_CovenantBreakdown_Delete", ReplyAction:="http://tempuri.org/ILodgementService/Lod_CovenantBreakdown_DeleteResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.PelnoVik.RS_Lodgement.ServiceFault), Action:="http://tempuri.org/ILodgementService/Lod_CovenantBreakdown_DeleteServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Lod_CovenantBreakdown_Delete(ByVal request As Lod_CovenantBreakdown_DeleteRequest) As Lod_CovenantBreakdown_DeleteResponse
        
        ''' <summary>
        ''' This twin maps to the same server operation as Lod_CovenantBreakdown_Delete.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_CovenantBreakdown_Delete", ReplyAction:="http://tempuri.org/ILodgementService/Lod_CovenantBreakdown_DeleteResponse")>  _
        Function Lod_CovenantBreakdown_DeleteAsync(ByVal request As Lod_CovenantBreakdown_DeleteRequest) As System.Threading.Tasks.Task(Of Lod_CovenantBreakdown_DeleteResponse)
        
        ''' <summary>
        ''' The fault Action is split just before its final word. The joined literal is what
        ''' identifies the typed fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_CovenantsAdvisorRefMapping_Delete", ReplyAction:="http://tempuri.org/ILodgementService/Lod_CovenantsAdvisorRefMapping_DeleteResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.PelnoVik.RS_Lodgement.ServiceFault), Action:="http://tempuri.org/ILodgementService/Lod_CovenantsAdvisorRefMapping_DeleteServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Lod_CovenantsAdvisorRefMapping_Delete(ByVal request As Lod_CovenantsAdvisorRefMapping_DeleteRequest) As Lod_CovenantsAdvisorRefMapping_DeleteResponse
        
        ''' <summary>
        ''' This is the awaitable form of Lod_CovenantsAdvisorRefMapping_Delete with identical
        ''' action strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_CovenantsAdvisorRefMapping_Delete", ReplyAction:="http://tempuri.org/ILodgementService/Lod_CovenantsAdvisorRefMapping_DeleteResponse")>  _
        Function Lod_CovenantsAdvisorRefMapping_DeleteAsync(ByVal request As Lod_CovenantsAdvisorRefMapping_DeleteRequest) As System.Threading.Tasks.Task(Of Lod_CovenantsAdvisorRefMapping_DeleteResponse)
        
        ''' <summary>
        ''' The insert sends one request object and returns one response object. Its fault Action is
        ''' split across two literals that concatenate to a single value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_InsertAgentMasterSpecialCalsavo", ReplyAction:="http://tempuri.org/ILodgementService/Lod_InsertAgentMasterSpecialCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.PelnoVik.RS_Lodgement.ServiceFault), Action:="http://tempuri.org/ILodgementService/Lod_InsertAgentMasterSpecialCalsavoServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Lod_InsertAgentMasterSpecialCalsavo(ByVal request As Lod_InsertAgentMasterSpecialCalsavoRequest) As Lod_InsertAgentMasterSpecialCalsavoResponse
        
        ''' <summary>
        ''' This twin pairs with Lod_InsertAgentMasterSpecialCalsavo through the same Action and
        ''' ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/Lod_InsertAgentMasterSpecialCalsavo", ReplyAction:="http://tempuri.org/ILodgementService/Lod_InsertAgentMasterSpecialCalsavoResponse")>  _
        Function Lod_InsertAgentMasterSpecialCalsavoAsync(ByVal request As Lod_InsertAgentMasterSpecialCalsavoRequest) As System.Threading.Tasks.Task(Of Lod_InsertAgentMasterSpecialCalsavoResponse)
        
        ''' <summary>
        ''' The existence check is a full request/response round trip. The answer is read from
        ''' CheckIfCovenantCodeExistResponse, and a server failure arrives as ServiceFault rather
        ''' than as a negative result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/CheckIfCovenantCodeExist", ReplyAction:="http://tempuri.org/ILodgementService/CheckIfCovenantCodeExistResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Global.PelnoVik.RS_Lodgement.ServiceFault), Action:="http://tempuri.org/ILodgementService/CheckIfCovenantCodeExistServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckIfCovenantCodeExist(ByVal request As CheckIfCovenantCodeExistRequest) As CheckIfCovenantCodeExistResponse
        
        ''' <summary>
        ''' This twin is the last member of the contract. It must keep the same action strings as
        ''' CheckIfCovenantCodeExist, or WCF refuses the contract when it loads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILodgementService/CheckIfCovenantCodeExist", ReplyAction:="http://tempuri.org/ILodgementService/CheckIfCovenantCodeExistResponse")>  _
        Function CheckIfCovenantCodeExistAsync(ByVal request As CheckIfCovenantCodeExistRequest) As System.Threading.Tasks.Task(Of CheckIfCovenantCodeExistResponse)
    End Interface
    
End Namespace
