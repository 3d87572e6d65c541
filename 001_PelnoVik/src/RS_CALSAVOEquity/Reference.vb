' Declares two client-side WCF service contracts, so a channel or client proxy can send typed
' request objects and get typed responses back. One contract's operations are named for bond
' securities, types, terms, ratings, inflation indexes, cash-flow rates and agencies. The other's
' are named for cash securities, cash types, counterparties and counterparty groups. Every
' operation is synchronous request-reply: it takes one request object, is matched on the wire by
' its explicit SOAP Action, and returns one response object named by its ReplyAction. Both
' contracts use XmlSerializer and declare ServiceFault as their typed fault, so one catch of
' FaultException(Of ServiceFault) covers either service; the interfaces hold no state.
Namespace RS_CALSAVOEquity
    
    ''' <summary>
    ''' A client endpoint's contract setting must use the ConfigurationName string to bind to this
    ''' interface. Renaming the VB interface leaves that key unchanged, but editing the string means
    ''' every endpoint configuration has to change with it. All twenty-four operations below have
    ''' the same shape: an explicit Action and ReplyAction, a FaultContract for ServiceFault, and
    ''' XmlSerializer formatting with fault support.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVOEquity.ISDFBondService")>  _
    Public Interface ISDFBondService
        
        ''' <summary>
        ''' Each Action joins the contract's namespace, the contract name and the operation name.
        ''' The ReplyAction adds Response to that, and the fault Action adds ServiceFaultFault. The
        ''' service dispatches on the exact Action text, so a string that differs by one character
        ''' cannot be matched to an operation and comes back as a fault instead of a result. Keep
        ''' these strings in step with the service rather than with the VB method name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/AddBNDSecurity", ReplyAction:="http://tempuri.org/ISDFBondService/AddBNDSecurityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/AddBNDSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddBNDSecurity(ByVal request As PelnoVik.RS_CALSAVOEquity.AddBNDSecurityRequest) As PelnoVik.RS_CALSAVOEquity.AddBNDSecurityResponse
        
        ''' <summary>
        ''' Securitys is spelled as it appears in the Action. The Action is compared as written, so
        ''' correcting the spelling on the client alone would stop the call from matching. Any
        ''' inputs travel inside the single request object, not as extra parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndSecuritys", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndSecuritysResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndSecuritysServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndSecuritys(ByVal request As PelnoVik.RS_CALSAVOEquity.GetBndSecuritysRequest) As PelnoVik.RS_CALSAVOEquity.GetBndSecuritysResponse
        
        ''' <summary>
        ''' With SupportFaults:=true, XmlSerializer rather than DataContractSerializer reads the
        ''' fault detail. The ServiceFault detail the service sends must therefore be shaped for
        ''' XmlSerializer before it can be deserialized into the typed fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndSecurityByStockCode(ByVal request As PelnoVik.RS_CALSAVOEquity.GetBndSecurityByStockCodeRequest) As PelnoVik.RS_CALSAVOEquity.GetBndSecurityByStockCodeResponse
        
        ''' <summary>
        ''' The fault Name and Namespace set the XML element the client expects as fault detail. A
        ''' fault whose detail element has another name or namespace is not turned into
        ''' FaultException(Of ServiceFault) and reaches the caller untyped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndSecuritysByStockCodeView", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndSecuritysByStockCodeViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndSecuritysByStockCodeViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndSecuritysByStockCodeView(ByVal request As PelnoVik.RS_CALSAVOEquity.GetBndSecuritysByStockCodeViewRequest) As PelnoVik.RS_CALSAVOEquity.GetBndSecuritysByStockCodeViewResponse
        
        ''' <summary>
        ''' The call returns a value and is not one-way, so it blocks the calling thread until one
        ''' of three things happens: the response arrives, a fault is raised, or the binding's send
        ''' timeout expires with a TimeoutException. A caller on a UI thread stays frozen for that
        ''' whole time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndSecurityWithBndType", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndSecurityWithBndTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndSecurityWithBndTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndSecurityWithBndType(ByVal request As PelnoVik.RS_CALSAVOEquity.GetBndSecurityWithBndTypeRequest) As PelnoVik.RS_CALSAVOEquity.GetBndSecurityWithBndTypeResponse
        
        ''' <summary>
        ''' The result comes back wrapped in its own response type, so the caller unwraps the
        ''' response's members instead of getting the data directly. For this operation the
        ''' ReplyAction is the request Action with Response appended, and the fault Action is the
        ''' same with ServiceFaultFault appended.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndType", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndType(ByVal request As PelnoVik.RS_CALSAVOEquity.GetBndTypeRequest) As PelnoVik.RS_CALSAVOEquity.GetBndTypeResponse
        
        ''' <summary>
        ''' Adding, renaming or reordering a member of the request or response type changes the XML
        ''' this call sends or expects. XmlSerializer skips elements it does not recognise when
        ''' reading, so a mismatch can show up as silently missing values rather than an error. Make
        ''' such changes on both sides together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndTerm", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndTermResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndTermServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndTerm(ByVal request As PelnoVik.RS_CALSAVOEquity.GetBndTermRequest) As PelnoVik.RS_CALSAVOEquity.GetBndTermResponse
        
        ''' <summary>
        ''' Only the request and response types set this declaration apart from its neighbours. No
        ''' checks run here, so empty or missing inputs are sent as they are, and the client learns
        ''' of a failure only through a ServiceFault, an untyped fault or a communication exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetSelectedIndexValue", ReplyAction:="http://tempuri.org/ISDFBondService/GetSelectedIndexValueResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetSelectedIndexValueServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSelectedIndexValue(ByVal request As PelnoVik.RS_CALSAVOEquity.GetSelectedIndexValueRequest) As PelnoVik.RS_CALSAVOEquity.GetSelectedIndexValueResponse
        
        ''' <summary>
        ''' The name, including its lower-case aa, appears in three Action strings. A rename has to
        ''' keep the Action, the ReplyAction and the fault Action in agreement with what the service
        ''' sends and expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/UpdateaaBNDInflationIndexPdf", ReplyAction:="http://tempuri.org/ISDFBondService/UpdateaaBNDInflationIndexPdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/UpdateaaBNDInflationIndexPdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaBNDInflationIndexPdf(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateaaBNDInflationIndexPdfRequest) As PelnoVik.RS_CALSAVOEquity.UpdateaaBNDInflationIndexPdfResponse
        
        ''' <summary>
        ''' If this call times out or the channel faults partway, the contract gives no way to tell
        ''' whether the service already carried out the delete. Before repeating the call, check
        ''' state with one of the read operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/DeleteInflationIndex", ReplyAction:="http://tempuri.org/ISDFBondService/DeleteInflationIndexResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/DeleteInflationIndexServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteInflationIndex(ByVal request As PelnoVik.RS_CALSAVOEquity.DeleteInflationIndexRequest) As PelnoVik.RS_CALSAVOEquity.DeleteInflationIndexResponse
        
        ''' <summary>
        ''' ServiceFault is the only declared fault. Any other service-side failure reaches the
        ''' caller as a FaultException with no typed detail, and transport failures arrive as
        ''' CommunicationException, so callers need handlers for all three.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndRating", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndRatingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndRatingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndRating(ByVal request As PelnoVik.RS_CALSAVOEquity.GetBndRatingRequest) As PelnoVik.RS_CALSAVOEquity.GetBndRatingResponse
        
        ''' <summary>
        ''' Catch order matters. FaultException(Of ServiceFault) derives from FaultException, which
        ''' derives from CommunicationException, so the typed fault must be caught first or a
        ''' broader handler will swallow it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBNDRatingByRankAgency", ReplyAction:="http://tempuri.org/ISDFBondService/GetBNDRatingByRankAgencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBNDRatingByRankAgencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBNDRatingByRankAgency(ByVal request As PelnoVik.RS_CALSAVOEquity.GetBNDRatingByRankAgencyRequest) As PelnoVik.RS_CALSAVOEquity.GetBNDRatingByRankAgencyResponse
        
        ''' <summary>
        ''' Bnd is written in mixed case here but as BND in UpdateaaBNDInflationIndexPdf. Action
        ''' matching is exact, so each operation keeps the casing its own strings carry, and the two
        ''' cannot be made uniform on one side only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/UpdateaaBndRatingPdf", ReplyAction:="http://tempuri.org/ISDFBondService/UpdateaaBndRatingPdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/UpdateaaBndRatingPdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaBndRatingPdf(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateaaBndRatingPdfRequest) As PelnoVik.RS_CALSAVOEquity.UpdateaaBndRatingPdfResponse
        
        ''' <summary>
        ''' Agency and rank appear in the opposite order from GetBNDRatingByRankAgency. These are
        ''' distinct operations with distinct Actions, so swapping the names or strings changes
        ''' which service operation runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/DeleteBNDRatingByAgencyRank", ReplyAction:="http://tempuri.org/ISDFBondService/DeleteBNDRatingByAgencyRankResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/DeleteBNDRatingByAgencyRankServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteBNDRatingByAgencyRank(ByVal request As PelnoVik.RS_CALSAVOEquity.DeleteBNDRatingByAgencyRankRequest) As PelnoVik.RS_CALSAVOEquity.DeleteBNDRatingByAgencyRankResponse
        
        ''' <summary>
        ''' It shares its prefix with GetBNDRatingByRankAgency, but the two Actions are separate
        ''' strings. Dispatch takes the full text, never a prefix, so the shorter name never routes
        ''' to the longer one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBNDRatingByRank", ReplyAction:="http://tempuri.org/ISDFBondService/GetBNDRatingByRankResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBNDRatingByRankServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBNDRatingByRank(ByVal request As PelnoVik.RS_CALSAVOEquity.GetBNDRatingByRankRequest) As PelnoVik.RS_CALSAVOEquity.GetBNDRatingByRankResponse
        
        ''' <summary>
        ''' The response type is distinct from the one UpdateBNDCashflowRateDT takes. Data read here
        ''' has to be copied into that operation's request type before it can be sent back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBNDCashflowRate", ReplyAction:="http://tempuri.org/ISDFBondService/GetBNDCashflowRateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBNDCashflowRateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBNDCashflowRate(ByVal request As PelnoVik.RS_CALSAVOEquity.GetBNDCashflowRateRequest) As PelnoVik.RS_CALSAVOEquity.GetBNDCashflowRateResponse
        
        ''' <summary>
        ''' The DT suffix belongs to the operation name and so appears in all three Action strings.
        ''' Dropping it on the client side alone leaves the message with no matching operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/UpdateBNDCashflowRateDT", ReplyAction:="http://tempuri.org/ISDFBondService/UpdateBNDCashflowRateDTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/UpdateBNDCashflowRateDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBNDCashflowRateDT(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateBNDCashflowRateDTRequest) As PelnoVik.RS_CALSAVOEquity.UpdateBNDCashflowRateDTResponse
        
        ''' <summary>
        ''' This is a read-only call with no side effects visible in the contract, so repeating it
        ''' after a timeout cannot double-apply a change. Only the time spent waiting is lost.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetLatestDateRatingByStockCodeNAgency", ReplyAction:="http://tempuri.org/ISDFBondService/GetLatestDateRatingByStockCodeNAgencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetLatestDateRatingByStockCodeNAgencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLatestDateRatingByStockCodeNAgency(ByVal request As PelnoVik.RS_CALSAVOEquity.GetLatestDateRatingByStockCodeNAgencyRequest) As PelnoVik.RS_CALSAVOEquity.GetLatestDateRatingByStockCodeNAgencyResponse
        
        ''' <summary>
        ''' Like every operation on this interface, it is declared under the ISDFBondService
        ''' contract name. A channel built for ISDFCashService cannot reach it, even though both
        ''' contracts use the same fault type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetSecurityRatingByAgencyByStock", ReplyAction:="http://tempuri.org/ISDFBondService/GetSecurityRatingByAgencyByStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetSecurityRatingByAgencyByStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSecurityRatingByAgencyByStock(ByVal request As PelnoVik.RS_CALSAVOEquity.GetSecurityRatingByAgencyByStockRequest) As PelnoVik.RS_CALSAVOEquity.GetSecurityRatingByAgencyByStockResponse
        
        ''' <summary>
        ''' PDF is upper-case here but Pdf in UpdateaaBndRatingPdf and UpdateaaBNDInflationIndexPdf.
        ''' Each spelling is kept exactly because the Action strings must match character for
        ''' character.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/UpdateaaBNDSecurityRatingPDF", ReplyAction:="http://tempuri.org/ISDFBondService/UpdateaaBNDSecurityRatingPDFResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/UpdateaaBNDSecurityRatingPDFServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaBNDSecurityRatingPDF(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateaaBNDSecurityRatingPDFRequest) As PelnoVik.RS_CALSAVOEquity.UpdateaaBNDSecurityRatingPDFResponse
        
        ''' <summary>
        ''' This insert is a single non-idempotent message as far as the contract shows. Retrying
        ''' after a timeout whose outcome is unknown can apply the insert twice, so check existing
        ''' data before resending.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/InsertAgencyForAllSecurity", ReplyAction:="http://tempuri.org/ISDFBondService/InsertAgencyForAllSecurityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/InsertAgencyForAllSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InsertAgencyForAllSecurity(ByVal request As PelnoVik.RS_CALSAVOEquity.InsertAgencyForAllSecurityRequest) As PelnoVik.RS_CALSAVOEquity.InsertAgencyForAllSecurityResponse
        
        ''' <summary>
        ''' Insert and update are separate operations with separate Actions. The caller chooses
        ''' between InsertaaBNDSecurityRatingPDF and UpdateaaBNDSecurityRatingPDF, because nothing
        ''' in the contract turns one into the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/InsertaaBNDSecurityRatingPDF", ReplyAction:="http://tempuri.org/ISDFBondService/InsertaaBNDSecurityRatingPDFResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/InsertaaBNDSecurityRatingPDFServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InsertaaBNDSecurityRatingPDF(ByVal request As PelnoVik.RS_CALSAVOEquity.InsertaaBNDSecurityRatingPDFRequest) As PelnoVik.RS_CALSAVOEquity.InsertaaBNDSecurityRatingPDFResponse
        
        ''' <summary>
        ''' A timeout on this delete leaves the service-side outcome unknown, just as with
        ''' DeleteInflationIndex and DeleteBNDRatingByAgencyRank. Confirm with a read before
        ''' assuming the rows still exist.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/DeleteSecurityRatingByAgency", ReplyAction:="http://tempuri.org/ISDFBondService/DeleteSecurityRatingByAgencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/DeleteSecurityRatingByAgencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteSecurityRatingByAgency(ByVal request As PelnoVik.RS_CALSAVOEquity.DeleteSecurityRatingByAgencyRequest) As PelnoVik.RS_CALSAVOEquity.DeleteSecurityRatingByAgencyResponse
        
        ''' <summary>
        ''' This is the last operation of the bond contract. Any new operation added to the
        ''' interface needs its own Action, ReplyAction and FaultContract, with the same
        ''' XmlSerializerFormat setting, to behave like the rest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetAllAgency", ReplyAction:="http://tempuri.org/ISDFBondService/GetAllAgencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetAllAgencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAllAgency(ByVal request As PelnoVik.RS_CALSAVOEquity.GetAllAgencyRequest) As PelnoVik.RS_CALSAVOEquity.GetAllAgencyResponse
        
    End Interface
    
    ''' <summary>
    ''' The second contract has its own ConfigurationName, so it needs its own endpoint entry and
    ''' its own channel. Its nineteen operations use the ISDFCashService name in every Action, which
    ''' keeps them apart from the bond contract's operations. They keep the same fault type, fault
    ''' namespace and serializer settings, so one error-handling path can serve both proxies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVOEquity.ISDFCashService")>  _
    Public Interface ISDFCashService
        
        ''' <summary>
        ''' Actions here start with the ISDFCashService contract name. An operation with the same
        ''' method name on the bond contract would still be a different message, because the
        ''' contract name is part of each Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/UpdateCshCounterParty", ReplyAction:="http://tempuri.org/ISDFCashService/UpdateCshCounterPartyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/UpdateCshCounterPartyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCshCounterParty(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateCshCounterPartyRequest) As PelnoVik.RS_CALSAVOEquity.UpdateCshCounterPartyResponse
        
        ''' <summary>
        ''' An insert sent after an earlier attempt timed out can create a duplicate. The contract
        ''' offers GetCshCounterParty and GetCshCounterPartyAll to check what exists first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/InsertCshCounterParty", ReplyAction:="http://tempuri.org/ISDFCashService/InsertCshCounterPartyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/InsertCshCounterPartyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InsertCshCounterParty(ByVal request As PelnoVik.RS_CALSAVOEquity.InsertCshCounterPartyRequest) As PelnoVik.RS_CALSAVOEquity.InsertCshCounterPartyResponse
        
        ''' <summary>
        ''' This read and GetCshCounterPartyAll are separate Actions with separate request and
        ''' response types. A result from one cannot be passed where the other's type is expected.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshCounterParty", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshCounterPartyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshCounterPartyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshCounterParty(ByVal request As PelnoVik.RS_CALSAVOEquity.GetCshCounterPartyRequest) As PelnoVik.RS_CALSAVOEquity.GetCshCounterPartyResponse
        
        ''' <summary>
        ''' The request and response types come from the same namespace as the rest, and any paging
        ''' or limits would have to travel inside the request. The call blocks until the whole
        ''' response has been received and deserialized.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshCounterPartyAll", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshCounterPartyAllResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshCounterPartyAllServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshCounterPartyAll(ByVal request As PelnoVik.RS_CALSAVOEquity.GetCshCounterPartyAllRequest) As PelnoVik.RS_CALSAVOEquity.GetCshCounterPartyAllResponse
        
        ''' <summary>
        ''' LookUp is spelled with an upper-case U in the Action, and that casing must be preserved.
        ''' Dispatch compares the string exactly, even though VB lets callers write the method name
        ''' in any case.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshCPLookUp", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshCPLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshCPLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshCPLookUp(ByVal request As PelnoVik.RS_CALSAVOEquity.GetCshCPLookUpRequest) As PelnoVik.RS_CALSAVOEquity.GetCshCPLookUpResponse
        
        ''' <summary>
        ''' CP is part of the operation name and appears unchanged in all three Action strings.
        ''' Expanding or altering it on the client only would break the match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshCPList", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshCPListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshCPListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshCPList(ByVal request As PelnoVik.RS_CALSAVOEquity.GetCshCPListRequest) As PelnoVik.RS_CALSAVOEquity.GetCshCPListResponse
        
        ''' <summary>
        ''' The request carries the stock selection inside its own type. Failures on the service
        ''' side surface here as ServiceFault or untyped faults, never as an empty response the
        ''' contract could detect.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshSecurityDataByStock", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshSecurityDataByStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshSecurityDataByStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshSecurityDataByStock(ByVal request As PelnoVik.RS_CALSAVOEquity.GetCshSecurityDataByStockRequest) As PelnoVik.RS_CALSAVOEquity.GetCshSecurityDataByStockResponse
        
        ''' <summary>
        ''' CSH is upper-case in this name but Csh in its neighbours. Each Action keeps its own
        ''' casing, and aligning them on the client alone stops the call from matching.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/UpdateCSHSecurity", ReplyAction:="http://tempuri.org/ISDFCashService/UpdateCSHSecurityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/UpdateCSHSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCSHSecurity(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateCSHSecurityRequest) As PelnoVik.RS_CALSAVOEquity.UpdateCSHSecurityResponse
        
        ''' <summary>
        ''' This is the cash counterpart of GetBndSecuritys and shares the same Securitys spelling.
        ''' The Action, under the cash contract name, keeps the two distinct on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshSecuritys", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshSecuritysResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshSecuritysServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshSecuritys(ByVal request As PelnoVik.RS_CALSAVOEquity.GetCshSecuritysRequest) As PelnoVik.RS_CALSAVOEquity.GetCshSecuritysResponse
        
        ''' <summary>
        ''' The bond contract's GetBndSecurityByStockCode has the same shape, but the two cannot be
        ''' swapped. Each proxy sends only its own contract's Actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshSecurityByStockCode(ByVal request As PelnoVik.RS_CALSAVOEquity.GetCshSecurityByStockCodeRequest) As PelnoVik.RS_CALSAVOEquity.GetCshSecurityByStockCodeResponse
        
        ''' <summary>
        ''' The name reads Cash here but Csh in getAllCshType and getCshTypeByPrefix. These are
        ''' three separate operations with separate strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCashType", ReplyAction:="http://tempuri.org/ISDFCashService/GetCashTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCashTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashType(ByVal request As PelnoVik.RS_CALSAVOEquity.GetCashTypeRequest) As PelnoVik.RS_CALSAVOEquity.GetCashTypeResponse
        
        ''' <summary>
        ''' The lower-case g is part of the Action. VB would compile a call written as
        ''' GetCshTypeByPrefix, because identifiers ignore case, but the string sent on the wire is
        ''' fixed here and must stay lower-case.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/getCshTypeByPrefix", ReplyAction:="http://tempuri.org/ISDFCashService/getCshTypeByPrefixResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/getCshTypeByPrefixServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getCshTypeByPrefix(ByVal request As PelnoVik.RS_CALSAVOEquity.getCshTypeByPrefixRequest) As PelnoVik.RS_CALSAVOEquity.getCshTypeByPrefixResponse
        
        ''' <summary>
        ''' Like getCshTypeByPrefix, this name starts with a lower-case g, and its Action,
        ''' ReplyAction and fault Action all carry that casing. Changing one without the others
        ''' breaks the operation's messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/getAllCshType", ReplyAction:="http://tempuri.org/ISDFCashService/getAllCshTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/getAllCshTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getAllCshType(ByVal request As PelnoVik.RS_CALSAVOEquity.getAllCshTypeRequest) As PelnoVik.RS_CALSAVOEquity.getAllCshTypeResponse
        
        ''' <summary>
        ''' Its request and response types are separate from those of GetCashType. Code that handles
        ''' one kind of type result cannot reuse the other's response class.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshCPType", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshCPTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshCPTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshCPType(ByVal request As PelnoVik.RS_CALSAVOEquity.GetCshCPTypeRequest) As PelnoVik.RS_CALSAVOEquity.GetCshCPTypeResponse
        
        ''' <summary>
        ''' The read and the matching UpdateFoCshCPGroupPdfByCPGroup use different response and
        ''' request types. Data read here has to be moved into the update's request type before it
        ''' is sent back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetFoCshCPGroupPdfByCPGroup", ReplyAction:="http://tempuri.org/ISDFCashService/GetFoCshCPGroupPdfByCPGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetFoCshCPGroupPdfByCPGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoCshCPGroupPdfByCPGroup(ByVal request As PelnoVik.RS_CALSAVOEquity.GetFoCshCPGroupPdfByCPGroupRequest) As PelnoVik.RS_CALSAVOEquity.GetFoCshCPGroupPdfByCPGroupResponse
        
        ''' <summary>
        ''' As an update sent as a single message, it leaves the outcome unknown if the call times
        ''' out. Re-read with GetFoCshCPGroupPdfByCPGroup before retrying.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/UpdateFoCshCPGroupPdfByCPGroup", ReplyAction:="http://tempuri.org/ISDFCashService/UpdateFoCshCPGroupPdfByCPGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/UpdateFoCshCPGroupPdfByCPGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoCshCPGroupPdfByCPGroup(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateFoCshCPGroupPdfByCPGroupRequest) As PelnoVik.RS_CALSAVOEquity.UpdateFoCshCPGroupPdfByCPGroupResponse
        
        ''' <summary>
        ''' ByID sets this Action apart from GetCashValidCounterGroup. The two are separate
        ''' operations, so a caller picks one by name, and neither falls back to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCashValidCounterGroupByID", ReplyAction:="http://tempuri.org/ISDFCashService/GetCashValidCounterGroupByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCashValidCounterGroupByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashValidCounterGroupByID(ByVal request As PelnoVik.RS_CALSAVOEquity.GetCashValidCounterGroupByIDRequest) As PelnoVik.RS_CALSAVOEquity.GetCashValidCounterGroupByIDResponse
        
        ''' <summary>
        ''' This operation blocks the caller like every other here. Calling it in a loop makes one
        ''' full round trip per call, each bounded by the binding's send timeout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCashValidCounterGroup", ReplyAction:="http://tempuri.org/ISDFCashService/GetCashValidCounterGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCashValidCounterGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCashValidCounterGroup(ByVal request As PelnoVik.RS_CALSAVOEquity.GetCashValidCounterGroupRequest) As PelnoVik.RS_CALSAVOEquity.GetCashValidCounterGroupResponse
        
        ''' <summary>
        ''' This is the last operation of the cash contract. Like its update neighbours, it is a
        ''' single request-reply message with ServiceFault as its only typed failure, and adding an
        ''' operation after it follows the same attribute pattern.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/UpdateCashValidCounterGroup", ReplyAction:="http://tempuri.org/ISDFCashService/UpdateCashValidCounterGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/UpdateCashValidCounterGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCashValidCounterGroup(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateCashValidCounterGroupRequest) As PelnoVik.RS_CALSAVOEquity.UpdateCashValidCounterGroupResponse
        
    End Interface
    
End Namespace
