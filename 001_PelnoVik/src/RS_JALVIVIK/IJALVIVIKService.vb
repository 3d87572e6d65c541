' Declares the SOAP contract that a WCF client uses to call a remote service, where each member
' binds one Action string to a request message and a reply message. Most operations take a single
' request object and return a matching response object, while GetMaxCycleSeq and
' UpdateSODSequenceTo1 pass plain integers instead. All operations serialize bodies and faults
' with XmlSerializer and declare the same ServiceFault detail type. The interface keeps no state
' and the contract enforces no call order. Each call is its own blocking request–reply exchange,
' so any sequencing between checks, imports and updates is left to the caller.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_JALVIVIK
    
    ''' <summary>
    ''' ConfigurationName is the key a client endpoint entry in the application configuration uses
    ''' to find this contract, so renaming the interface or namespace alone does not break that
    ''' lookup, but changing this string does. The GeneratedCode marker means these declarations are
    ''' replaced wholesale when the client is regenerated from the service, and hand edits are lost
    ''' then.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_JALVIVIK.IJALVIVIKService")>  _
    Public Interface IJALVIVIKService
        
        ''' <summary>
        ''' The service dispatches on the Action string, not on the VB method name, so this value
        ''' must match the server's operation exactly or the request is rejected. ReplyAction names
        ''' the reply message. The FaultContract lets a server-side ServiceFault reach the caller as
        ''' a typed FaultException(Of ServiceFault) rather than an untyped fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/UpdatePriceUploadCalsavo", ReplyAction:="http://tempuri.org/IJALVIVIKService/UpdatePriceUploadCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/UpdatePriceUploadCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdatePriceUploadCalsavo(ByVal request As UpdatePriceUploadCalsavoRequest) As UpdatePriceUploadCalsavoResponse
        
        ''' <summary>
        ''' All inputs travel inside the request wrapper object. Adding or removing a parameter
        ''' therefore changes GetPriceUploadByPksRequest and its serialization, not this signature,
        ''' and both sides must agree on the new shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/GetPriceUploadByPks", ReplyAction:="http://tempuri.org/IJALVIVIKService/GetPriceUploadByPksResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/GetPriceUploadByPksServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPriceUploadByPks(ByVal request As GetPriceUploadByPksRequest) As GetPriceUploadByPksResponse
        
        ''' <summary>
        ''' The fault Action is split over two literals only for line length. VB joins constant
        ''' strings at compile time, so the effective value ends in
        ''' GetPriceUploadSettingByCommonCriteriaServiceFaultFault, and that join must stay
        ''' character-exact.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/GetPriceUploadSettingByCommonCriteria", ReplyAction:="http://tempuri.org/IJALVIVIKService/GetPriceUploadSettingByCommonCriteriaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/GetPriceUploadSettingByCommonCriteriaServiceFau"& _ 
                "ltFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPriceUploadSettingByCommonCriteria(ByVal request As GetPriceUploadSettingByCommonCriteriaRequest) As GetPriceUploadSettingByCommonCriteriaResponse
        
        ''' <summary>
        ''' A list of every upload can grow large. The reply is still one message, so it must fit
        ''' within the client binding's MaxReceivedMessageSize, or the call fails on receipt even
        ''' though the server completed its work.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/GetAllPriceUploadList", ReplyAction:="http://tempuri.org/IJALVIVIKService/GetAllPriceUploadListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/GetAllPriceUploadListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAllPriceUploadList(ByVal request As GetAllPriceUploadListRequest) As GetAllPriceUploadListResponse
        
        ''' <summary>
        ''' XmlSerializerFormat means the request and response types are written and read by
        ''' XmlSerializer. Their public read/write members and any XmlSerializer attributes set the
        ''' wire shape, and DataContract attributes on them would have no effect here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/GetScriptByCycleNRootID", ReplyAction:="http://tempuri.org/IJALVIVIKService/GetScriptByCycleNRootIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/GetScriptByCycleNRootIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetScriptByCycleNRootID(ByVal request As GetScriptByCycleNRootIDRequest) As GetScriptByCycleNRootIDResponse
        
        ''' <summary>
        ''' SupportFaults:=true makes the ServiceFault detail go through XmlSerializer as well.
        ''' ServiceFault must therefore be serializable by XmlSerializer, with public settable
        ''' members and a parameterless constructor, or fault details cannot be read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/GetAllScriptList", ReplyAction:="http://tempuri.org/IJALVIVIKService/GetAllScriptListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/GetAllScriptListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAllScriptList(ByVal request As GetAllScriptListRequest) As GetAllScriptListResponse
        
        ''' <summary>
        ''' The call is synchronous request–reply. The caller blocks until the reply, a
        ''' ServiceFault, or the binding's send timeout, so a timeout here says nothing about
        ''' whether the update was applied on the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/UpdateSequencesCalsavo", ReplyAction:="http://tempuri.org/IJALVIVIKService/UpdateSequencesCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/UpdateSequencesCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSequencesCalsavo(ByVal request As UpdateSequencesCalsavoRequest) As UpdateSequencesCalsavoResponse
        
        ''' <summary>
        ''' The fault Action is split mid-word for width. The joined value ends in
        ''' GetCurrentSeqRootScriptIDByCycleServiceFaultFault, following the same
        ''' operation-name-plus-ServiceFaultFault pattern as every other operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/GetCurrentSeqRootScriptIDByCycle", ReplyAction:="http://tempuri.org/IJALVIVIKService/GetCurrentSeqRootScriptIDByCycleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/GetCurrentSeqRootScriptIDByCycleServiceFault"& _ 
                "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurrentSeqRootScriptIDByCycle(ByVal request As GetCurrentSeqRootScriptIDByCycleRequest) As GetCurrentSeqRootScriptIDByCycleResponse
        
        ''' <summary>
        ''' The split literals join to an Action ending in
        ''' GetCycleInfoByCycleRootScriptIDServiceFaultFault. Where the break falls is irrelevant,
        ''' but no character may be added or lost at the join.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/GetCycleInfoByCycleRootScriptID", ReplyAction:="http://tempuri.org/IJALVIVIKService/GetCycleInfoByCycleRootScriptIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/GetCycleInfoByCycleRootScriptIDServiceFaultFa"& _ 
                "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCycleInfoByCycleRootScriptID(ByVal request As GetCycleInfoByCycleRootScriptIDRequest) As GetCycleInfoByCycleRootScriptIDResponse
        
        ''' <summary>
        ''' The split falls inside "ServiceFault", giving
        ''' GetCycleScriptListByCycleRootScriptIDServiceFaultFault once joined. A stray space at
        ''' either side of the break would silently stop typed faults from being recognized for this
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/GetCycleScriptListByCycleRootScriptID", ReplyAction:="http://tempuri.org/IJALVIVIKService/GetCycleScriptListByCycleRootScriptIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/GetCycleScriptListByCycleRootScriptIDServic"& _ 
                "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCycleScriptListByCycleRootScriptID(ByVal request As GetCycleScriptListByCycleRootScriptIDRequest) As GetCycleScriptListByCycleRootScriptIDResponse
        
        ''' <summary>
        ''' Only ServiceFault is declared as a fault type. A server error sent with any other detail
        ''' type arrives as a plain FaultException, so catch blocks that expect FaultException(Of
        ''' ServiceFault) will not see it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/GetCycleDesc", ReplyAction:="http://tempuri.org/IJALVIVIKService/GetCycleDescResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/GetCycleDescServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCycleDesc(ByVal request As GetCycleDescRequest) As GetCycleDescResponse
        
        ''' <summary>
        ''' Unlike most operations, this one has no wrapper types, so WCF wraps the parameters
        ''' itself and names the body elements after r_iCycle1 and r_iCycle2. Renaming the
        ''' parameters therefore changes the wire format. Both ByRef values are sent with the
        ''' request and replaced from the reply. The caller must pass variables: if it passes an
        ''' expression such as a literal 0, VB passes a temporary copy and the returned value is
        ''' discarded.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/GetMaxCycleSeq", ReplyAction:="http://tempuri.org/IJALVIVIKService/GetMaxCycleSeqResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/GetMaxCycleSeqServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub GetMaxCycleSeq(ByRef r_iCycle1 As Integer, ByRef r_iCycle2 As Integer)
        
        ''' <summary>
        ''' Here the split is in the Name argument, not the Action. "Ser" and "viceFault" must still
        ''' join to exactly ServiceFault, the fault element name the server uses, or typed fault
        ''' matching fails.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/CycleSODCheck", ReplyAction:="http://tempuri.org/IJALVIVIKService/CycleSODCheckResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/CycleSODCheckServiceFaultFault", Name:="Ser"& _ 
                "viceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CycleSODCheck(ByVal request As CycleSODCheckRequest) As CycleSODCheckResponse
        
        ''' <summary>
        ''' Although this returns nothing, it is not declared one-way. The client still waits for an
        ''' empty reply, and a ServiceFault from the server is still raised to the caller. The body
        ''' element is named v_iCycle after the parameter, so renaming it changes the wire format.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/UpdateSODSequenceTo1", ReplyAction:="http://tempuri.org/IJALVIVIKService/UpdateSODSequenceTo1Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/UpdateSODSequenceTo1ServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub UpdateSODSequenceTo1(ByVal v_iCycle As Integer)
        
        ''' <summary>
        ''' The Name argument is split into "Ser" and "viceFault". Only the joined value
        ''' ServiceFault matters, and it must match the server's fault name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/GetValReturn", ReplyAction:="http://tempuri.org/IJALVIVIKService/GetValReturnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/GetValReturnServiceFaultFault", Name:="Ser"& _ 
                "viceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetValReturn(ByVal request As GetValReturnRequest) As GetValReturnResponse
        
        ''' <summary>
        ''' The Name argument is split into "Se" and "rviceFault". Keep the pieces joining to
        ''' ServiceFault when editing, as with the other operations whose Name is split.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/GetFundGLCode", ReplyAction:="http://tempuri.org/IJALVIVIKService/GetFundGLCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/GetFundGLCodeServiceFaultFault", Name:="Se"& _ 
                "rviceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundGLCode(ByVal request As GetFundGLCodeRequest) As GetFundGLCodeResponse
        
        ''' <summary>
        ''' As in GetFundGLCode, the fault Name is broken into "Se" and "rviceFault". The Namespace
        ''' must equal the server's data contract namespace for ServiceFault, otherwise the detail
        ''' is not matched to the declared type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/CheckTranMV", ReplyAction:="http://tempuri.org/IJALVIVIKService/CheckTranMVResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/CheckTranMVServiceFaultFault", Name:="Se"& _ 
                "rviceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckTranMV(ByVal request As CheckTranMVRequest) As CheckTranMVResponse
        
        ''' <summary>
        ''' The fault Name is split at "Service" and "Fault". The Action ends in
        ''' CheckNAVServiceFaultFault, and the request and reply Actions are the interface name
        ''' followed by CheckNAV and CheckNAVResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/CheckNAV", ReplyAction:="http://tempuri.org/IJALVIVIKService/CheckNAVResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/CheckNAVServiceFaultFault", Name:="Service"& _ 
                "Fault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckNAV(ByVal request As CheckNAVRequest) As CheckNAVResponse
        
        ''' <summary>
        ''' The contract carries no success flag of its own. A failed check can only surface as a
        ''' ServiceFault exception or as content inside CheckPendingSettlementResponse, so callers
        ''' must inspect both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/CheckPendingSettlement", ReplyAction:="http://tempuri.org/IJALVIVIKService/CheckPendingSettlementResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/CheckPendingSettlementServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckPendingSettlement(ByVal request As CheckPendingSettlementRequest) As CheckPendingSettlementResponse
        
        ''' <summary>
        ''' The Name argument is split as "S" and "erviceFault" and joins to ServiceFault. The
        ''' Action ends in GetCheckHoldingServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/GetCheckHolding", ReplyAction:="http://tempuri.org/IJALVIVIKService/GetCheckHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/GetCheckHoldingServiceFaultFault", Name:="S"& _ 
                "erviceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCheckHolding(ByVal request As GetCheckHoldingRequest) As GetCheckHoldingResponse
        
        ''' <summary>
        ''' The fault Name is split as "S" and "erviceFault". The operation name GetCorpEvtcheck,
        ''' with its lowercase "check", is part of every Action string, so the server must use the
        ''' same casing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/GetCorpEvtcheck", ReplyAction:="http://tempuri.org/IJALVIVIKService/GetCorpEvtcheckResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/GetCorpEvtcheckServiceFaultFault", Name:="S"& _ 
                "erviceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCorpEvtcheck(ByVal request As GetCorpEvtcheckRequest) As GetCorpEvtcheckResponse
        
        ''' <summary>
        ''' The fault Name is split as "Se" and "rviceFault". The Action is built from the operation
        ''' name GenSODEODExcp exactly as it is spelled here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/GenSODEODExcp", ReplyAction:="http://tempuri.org/IJALVIVIKService/GenSODEODExcpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/GenSODEODExcpServiceFaultFault", Name:="Se"& _ 
                "rviceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenSODEODExcp(ByVal request As GenSODEODExcpRequest) As GenSODEODExcpResponse
        
        ''' <summary>
        ''' The fault Name joins from "S" and "erviceFault". The request and reply Actions differ
        ''' only by the trailing Response suffix, which is the pattern all operations follow.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/GetValuationCheck", ReplyAction:="http://tempuri.org/IJALVIVIKService/GetValuationCheckResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/GetValuationCheckServiceFaultFault", Name:="S"& _ 
                "erviceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetValuationCheck(ByVal request As GetValuationCheckRequest) As GetValuationCheckResponse
        
        ''' <summary>
        ''' Renaming this VB method alone leaves the wire contract unchanged, because the Action
        ''' carries the operation identity. Editing the Action string breaks dispatch on the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/GetIncompleteValList", ReplyAction:="http://tempuri.org/IJALVIVIKService/GetIncompleteValListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/GetIncompleteValListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIncompleteValList(ByVal request As GetIncompleteValListRequest) As GetIncompleteValListResponse
        
        ''' <summary>
        ''' This is a separate request from UpdateSequencesCalsavo. Nothing in the contract ties the two
        ''' calls together, so a check here and a later update can see different states.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/ChkUpdCycleSeq", ReplyAction:="http://tempuri.org/IJALVIVIKService/ChkUpdCycleSeqResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/ChkUpdCycleSeqServiceFaultFault", Name:="Ser"& _ 
                "viceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ChkUpdCycleSeq(ByVal request As ChkUpdCycleSeqRequest) As ChkUpdCycleSeqResponse
        
        ''' <summary>
        ''' The fault Name joins from "Ser" and "viceFault" to ServiceFault. The Action ends in
        ''' CheckEODFlagServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/CheckEODFlag", ReplyAction:="http://tempuri.org/IJALVIVIKService/CheckEODFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/CheckEODFlagServiceFaultFault", Name:="Ser"& _ 
                "viceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckEODFlag(ByVal request As CheckEODFlagRequest) As CheckEODFlagResponse
        
        ''' <summary>
        ''' The fault Action is written across two literals that join to a value ending in
        ''' GetSODEODProcessTypeDescServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/GetSODEODProcessTypeDesc", ReplyAction:="http://tempuri.org/IJALVIVIKService/GetSODEODProcessTypeDescResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/GetSODEODProcessTypeDescServiceFaultFault"& _ 
                "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSODEODProcessTypeDesc(ByVal request As GetSODEODProcessTypeDescRequest) As GetSODEODProcessTypeDescResponse
        
        ''' <summary>
        ''' The split falls between "ServiceFaultF" and "ault". The joined Action ends in
        ''' GetAdHocSODEODListByProcessIDServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/GetAdHocSODEODListByProcessID", ReplyAction:="http://tempuri.org/IJALVIVIKService/GetAdHocSODEODListByProcessIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/GetAdHocSODEODListByProcessIDServiceFaultF"& _ 
                "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAdHocSODEODListByProcessID(ByVal request As GetAdHocSODEODListByProcessIDRequest) As GetAdHocSODEODListByProcessIDResponse
        
        ''' <summary>
        ''' Namespace is written in brackets in every FaultContract because Namespace is a VB
        ''' keyword. Without the brackets, the named argument would not compile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/SaveSODEODAdHocCalsavo", ReplyAction:="http://tempuri.org/IJALVIVIKService/SaveSODEODAdHocCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/SaveSODEODAdHocCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveSODEODAdHocCalsavo(ByVal request As SaveSODEODAdHocCalsavoRequest) As SaveSODEODAdHocCalsavoResponse
        
        ''' <summary>
        ''' This operation and GetScriptByCycleNRootID are distinct operations with distinct
        ''' Actions. Every Action in a contract must be unique, and WCF rejects a contract with
        ''' duplicate Actions when the channel is built, so copied declarations need their strings
        ''' changed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/GetScriptByRootID", ReplyAction:="http://tempuri.org/IJALVIVIKService/GetScriptByRootIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/GetScriptByRootIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetScriptByRootID(ByVal request As GetScriptByRootIDRequest) As GetScriptByRootIDResponse
        
        ''' <summary>
        ''' Long imports are bounded by the client binding's send timeout. If the server takes
        ''' longer, the caller gets a TimeoutException while the server may still finish the import.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/ImportTmpNorrotorDeut", ReplyAction:="http://tempuri.org/IJALVIVIKService/ImportTmpNorrotorDeutResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/ImportTmpNorrotorDeutServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportTmpNorrotorDeut(ByVal request As ImportTmpNorrotorDeutRequest) As ImportTmpNorrotorDeutResponse
        
        ''' <summary>
        ''' A typed ServiceFault leaves the channel usable for further calls. A timeout or
        ''' CommunicationException can leave it Faulted, and then a new channel is needed before the
        ''' next import.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/ImportTmpNorrotorCIMB", ReplyAction:="http://tempuri.org/IJALVIVIKService/ImportTmpNorrotorCIMBResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/ImportTmpNorrotorCIMBServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportTmpNorrotorCIMB(ByVal request As ImportTmpNorrotorCIMBRequest) As ImportTmpNorrotorCIMBResponse
        
        ''' <summary>
        ''' The two literals join into ".../ImportNorrotorNAVIntoPriceCalsavoServiceFaultFault". Keep the
        ''' join exact when editing either piece.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/ImportNorrotorNAVIntoPriceCalsavo", ReplyAction:="http://tempuri.org/IJALVIVIKService/ImportNorrotorNAVIntoPriceCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/ImportNorrotorNAVIntoPriceCalsavoServiceFaultFau"& _ 
                "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportNorrotorNAVIntoPriceCalsavo(ByVal request As ImportNorrotorNAVIntoPriceCalsavoRequest) As ImportNorrotorNAVIntoPriceCalsavoResponse
        
        ''' <summary>
        ''' If the server has no operation with this Action, the call fails at run time with an
        ''' action-not-supported fault. Nothing in this interface detects the mismatch earlier.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/ImportShariahReclassTrn", ReplyAction:="http://tempuri.org/IJALVIVIKService/ImportShariahReclassTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/ImportShariahReclassTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportShariahReclassTrn(ByVal request As ImportShariahReclassTrnRequest) As ImportShariahReclassTrnResponse
        
        ''' <summary>
        ''' The operation name, including its uppercase suffix, is copied verbatim into the request,
        ''' reply and fault Actions. A case change in any of the three breaks matching for that
        ''' message only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/ImportCcyRatesSELDALIX", ReplyAction:="http://tempuri.org/IJALVIVIKService/ImportCcyRatesSELDALIXResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/ImportCcyRatesSELDALIXServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportCcyRatesSELDALIX(ByVal request As ImportCcyRatesSELDALIXRequest) As ImportCcyRatesSELDALIXResponse
        
        ''' <summary>
        ''' Only the synchronous form is declared, with no Begin/End or Task variant. A caller that
        ''' must not block has to run this call on another thread itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/ImportUOBMStarFiles", ReplyAction:="http://tempuri.org/IJALVIVIKService/ImportUOBMStarFilesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/ImportUOBMStarFilesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportUOBMStarFiles(ByVal request As ImportUOBMStarFilesRequest) As ImportUOBMStarFilesResponse
        
        ''' <summary>
        ''' The fault Action is split at "ServiceFault" and "Fault". The joined value ends in
        ''' UpdateUploadStaticNPriceFromMStarServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/UpdateUploadStaticNPriceFromMStar", ReplyAction:="http://tempuri.org/IJALVIVIKService/UpdateUploadStaticNPriceFromMStarResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/UpdateUploadStaticNPriceFromMStarServiceFault"& _ 
                "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateUploadStaticNPriceFromMStar(ByVal request As UpdateUploadStaticNPriceFromMStarRequest) As UpdateUploadStaticNPriceFromMStarResponse
        
        ''' <summary>
        ''' The split literals join to an Action ending in
        ''' CalcNPostMarginInterestByDateRangeServiceFaultFault. The date range itself travels
        ''' inside the request object, not as separate parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/CalcNPostMarginInterestByDateRange", ReplyAction:="http://tempuri.org/IJALVIVIKService/CalcNPostMarginInterestByDateRangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/CalcNPostMarginInterestByDateRangeServiceFault"& _ 
                "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CalcNPostMarginInterestByDateRange(ByVal request As CalcNPostMarginInterestByDateRangeRequest) As CalcNPostMarginInterestByDateRangeResponse
        
        ''' <summary>
        ''' The fault Name is split as "Se" and "rviceFault". The operation name already ends in
        ''' "Svc", so the Actions read PriceReUploadSvc, PriceReUploadSvcResponse and
        ''' PriceReUploadSvcServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/PriceReUploadSvc", ReplyAction:="http://tempuri.org/IJALVIVIKService/PriceReUploadSvcResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/PriceReUploadSvcServiceFaultFault", Name:="Se"& _ 
                "rviceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PriceReUploadSvc(ByVal request As PriceReUploadSvcRequest) As PriceReUploadSvcResponse
        
        ''' <summary>
        ''' Nothing in the contract marks an operation as safe to repeat. Resending this call after
        ''' a timeout may run the server-side work twice, because the client cannot tell whether the
        ''' first attempt completed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/ArchAAUTFRSPOrderHst", ReplyAction:="http://tempuri.org/IJALVIVIKService/ArchAAUTFRSPOrderHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/ArchAAUTFRSPOrderHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ArchAAUTFRSPOrderHst(ByVal request As ArchAAUTFRSPOrderHstRequest) As ArchAAUTFRSPOrderHstResponse
        
        ''' <summary>
        ''' Under XmlSerializer, the body element names come from the request and response types.
        ''' Regenerated or edited types must keep those names, or the server cannot read the request
        ''' even though the Action still matches.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/ImportTmpNorrotorSCB", ReplyAction:="http://tempuri.org/IJALVIVIKService/ImportTmpNorrotorSCBResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/ImportTmpNorrotorSCBServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportTmpNorrotorSCB(ByVal request As ImportTmpNorrotorSCBRequest) As ImportTmpNorrotorSCBResponse
        
        ''' <summary>
        ''' The server's reply must carry the ReplyAction, which is the Action plus "Response". The
        ''' operation below shares the ImportTmpBRAVODEXDeut stem but has its own separate strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/ImportTmpBRAVODEXDeutNAV", ReplyAction:="http://tempuri.org/IJALVIVIKService/ImportTmpBRAVODEXDeutNAVResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/ImportTmpBRAVODEXDeutNAVServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportTmpBRAVODEXDeutNAV(ByVal request As ImportTmpBRAVODEXDeutNAVRequest) As ImportTmpBRAVODEXDeutNAVResponse
        
        ''' <summary>
        ''' The joined fault Action is ".../ImportTmpBRAVODEXDeutFundFigureServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/ImportTmpBRAVODEXDeutFundFigure", ReplyAction:="http://tempuri.org/IJALVIVIKService/ImportTmpBRAVODEXDeutFundFigureResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/ImportTmpBRAVODEXDeutFundFigureServiceFaultFa"& _ 
                "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportTmpBRAVODEXDeutFundFigure(ByVal request As ImportTmpBRAVODEXDeutFundFigureRequest) As ImportTmpBRAVODEXDeutFundFigureResponse
        
        ''' <summary>
        ''' XmlSerializerFormat keeps its default document/literal style because none is set here.
        ''' The server operation must use the same style for the body to be understood.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/ImportTmpBRAVODEXDeutPVR", ReplyAction:="http://tempuri.org/IJALVIVIKService/ImportTmpBRAVODEXDeutPVRResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/ImportTmpBRAVODEXDeutPVRServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportTmpBRAVODEXDeutPVR(ByVal request As ImportTmpBRAVODEXDeutPVRRequest) As ImportTmpBRAVODEXDeutPVRResponse
        
        ''' <summary>
        ''' This operation and the two named ImportTmpNorrotorSCB and ImportTmpNorrotorSCBERate
        ''' share a name stem but have independent Actions and message types. Changing one does not
        ''' affect the others.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/ImportTmpNorrotorSCBNAV", ReplyAction:="http://tempuri.org/IJALVIVIKService/ImportTmpNorrotorSCBNAVResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/ImportTmpNorrotorSCBNAVServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportTmpNorrotorSCBNAV(ByVal request As ImportTmpNorrotorSCBNAVRequest) As ImportTmpNorrotorSCBNAVResponse
        
        ''' <summary>
        ''' Like its sibling imports, this operation declares ServiceFault with the same Name and
        ''' Namespace. Catch handling written for one import applies unchanged here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/ImportTmpNorrotorSCBERate", ReplyAction:="http://tempuri.org/IJALVIVIKService/ImportTmpNorrotorSCBERateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/ImportTmpNorrotorSCBERateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportTmpNorrotorSCBERate(ByVal request As ImportTmpNorrotorSCBERateRequest) As ImportTmpNorrotorSCBERateResponse
        
        ''' <summary>
        ''' Any operation added after this one needs all three attributes. Leaving out
        ''' XmlSerializerFormat would switch that operation alone to DataContractSerializer and
        ''' change its wire format and fault handling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IJALVIVIKService/ImportMIDENOBlackOutVeto", ReplyAction:="http://tempuri.org/IJALVIVIKService/ImportMIDENOBlackOutVetoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IJALVIVIKService/ImportMIDENOBlackOutVetoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportMIDENOBlackOutVeto(ByVal request As ImportMIDENOBlackOutVetoRequest) As ImportMIDENOBlackOutVetoResponse
        
    End Interface
    
End Namespace
