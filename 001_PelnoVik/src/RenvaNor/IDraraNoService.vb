' Declares the client-side WCF contract for a remote service, with eighteen operations that each
' send one request object and receive one response object, both serialized with XmlSerializer. The
' server matches each call by its Action and ReplyAction strings, not by the VB method name, so
' those strings must stay identical to what the service publishes. Every operation declares the
' same ServiceFault fault contract, so a server fault can arrive as a typed FaultException(Of
' ServiceFault). Apart from the first, the operations form name groups: one Update_ call alongside
' Get calls whose request types name one or more keys. The contract itself enforces no call order.
Namespace RenvaNor
''' <summary>
''' ConfigurationName is the string a client endpoint's contract setting must equal for ClientBase
''' or ChannelFactory to find its configuration, so renaming the interface or namespace alone is
''' harmless, but changing this string breaks configuration lookup.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 Global.System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RenvaNor.IDraraNoService")>  _
Public Interface IDraraNoService
    
    ''' <summary>
    ''' The only operation with no Update_ or sibling Get counterpart here. The fault Action is the
    ''' operation Action with ServiceFaultFault appended, and the split "Fau" &amp; "lt" joins into
    ''' one constant string, so the split point has no effect as long as the joined text is
    ''' unchanged.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDraraNoService/GetCurrentHoldPropertyByFund", ReplyAction:="http://tempuri.org/IDraraNoService/GetCurrentHoldPropertyByFundResponse"),  _
     Global.System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDraraNoService/GetCurrentHoldPropertyByFundServiceFaultFau" &  _
        "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetCurrentHoldPropertyByFund(ByVal request As GetCurrentHoldPropertyByFundRequest) As GetCurrentHoldPropertyByFundResponse
    
    ''' <summary>
    ''' With XmlSerializerFormat, the request type's members are sent as XmlSerializer maps them, so
    ''' a member type it cannot handle fails at run time when the message is serialized, not at
    ''' compile time.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDraraNoService/Update_aaProSecurityPdf", ReplyAction:="http://tempuri.org/IDraraNoService/Update_aaProSecurityPdfResponse"),  _
     Global.System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDraraNoService/Update_aaProSecurityPdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Update_aaProSecurityPdf(ByVal request As Update_aaProSecurityPdfRequest) As Update_aaProSecurityPdfResponse
    
    ''' <summary>
    ''' This and GetaaProSecurityPdf below read the same record kind but have separate request types
    ''' and Actions. Because dispatch is by Action, each must keep its own distinct Action string or
    ''' the server cannot tell them apart.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDraraNoService/GetaaProSecurityPdfByStockCode", ReplyAction:="http://tempuri.org/IDraraNoService/GetaaProSecurityPdfByStockCodeResponse"),  _
     Global.System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDraraNoService/GetaaProSecurityPdfByStockCodeServiceFaul" &  _
        "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetaaProSecurityPdfByStockCode(ByVal request As GetaaProSecurityPdfByStockCodeRequest) As GetaaProSecurityPdfByStockCodeResponse
    
    ''' <summary>
    ''' The fault detail is matched by Name and Namespace, and SupportFaults:=true makes the detail
    ''' use XmlSerializer too, so ServiceFault must also be XmlSerializer-compatible. If either side
    ''' drifts, the client gets an untyped FaultException instead of FaultException(Of
    ''' ServiceFault).
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDraraNoService/GetaaProSecurityPdf", ReplyAction:="http://tempuri.org/IDraraNoService/GetaaProSecurityPdfResponse"),  _
     Global.System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDraraNoService/GetaaProSecurityPdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetaaProSecurityPdf(ByVal request As GetaaProSecurityPdfRequest) As GetaaProSecurityPdfResponse
    
    ''' <summary>
    ''' Writes a parcel document record. Reads go through the two GetaaProParcelCalsavoByStockCode
    ''' operations, called by those names as they stand.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDraraNoService/Update_aaProParcelPdf", ReplyAction:="http://tempuri.org/IDraraNoService/Update_aaProParcelPdfResponse"),  _
     Global.System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDraraNoService/Update_aaProParcelPdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Update_aaProParcelPdf(ByVal request As Update_aaProParcelPdfRequest) As Update_aaProParcelPdfResponse
    
    ''' <summary>
    ''' The parcel write above uses the ParcelPdf stem while this read uses ParcelCalsavo, and both
    ''' stems are part of the Action strings, so aligning the method names would break matching
    ''' unless the service changes in step.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDraraNoService/GetaaProParcelCalsavoByStockCode", ReplyAction:="http://tempuri.org/IDraraNoService/GetaaProParcelCalsavoByStockCodeResponse"),  _
     Global.System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDraraNoService/GetaaProParcelCalsavoByStockCodeServiceFaultFau" &  _
        "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetaaProParcelCalsavoByStockCode(ByVal request As GetaaProParcelCalsavoByStockCodeRequest) As GetaaProParcelCalsavoByStockCodeResponse
    
    ''' <summary>
    ''' Same read as GetaaProParcelCalsavoByStockCode, narrowed further by parcel code.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDraraNoService/GetaaProParcelCalsavoByStockCode_ParcelCode", ReplyAction:="http://tempuri.org/IDraraNoService/GetaaProParcelCalsavoByStockCode_ParcelCodeRes"& _ 
        "ponse"),  _
     Global.System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDraraNoService/GetaaProParcelCalsavoByStockCode_ParcelCodeSe"& _ 
        "rviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetaaProParcelCalsavoByStockCode_ParcelCode(ByVal request As GetaaProParcelCalsavoByStockCode_ParcelCodeRequest) As GetaaProParcelCalsavoByStockCode_ParcelCodeResponse
    
    ''' <summary>
    ''' Writes the record kind read back by the three GetaaProExpensesPdfByFundCode operations that
    ''' follow. Any change to the request type's shape must match the server's expected XML, since
    ''' nothing in this contract versions it.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDraraNoService/Update_aaProExpensesPdf", ReplyAction:="http://tempuri.org/IDraraNoService/Update_aaProExpensesPdfResponse"),  _
     Global.System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDraraNoService/Update_aaProExpensesPdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Update_aaProExpensesPdf(ByVal request As Update_aaProExpensesPdfRequest) As Update_aaProExpensesPdfResponse
    
    ''' <summary>
    ''' The first of three reads whose names and request types add one key at a time (fund code,
    ''' then stock code, then expense code). Each key combination is a separate operation with its
    ''' own request type, not an optional field on one request.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDraraNoService/GetaaProExpensesPdfByFundCode", ReplyAction:="http://tempuri.org/IDraraNoService/GetaaProExpensesPdfByFundCodeResponse"),  _
     Global.System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDraraNoService/GetaaProExpensesPdfByFundCodeServiceFaultF" &  _
        "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetaaProExpensesPdfByFundCode(ByVal request As GetaaProExpensesPdfByFundCodeRequest) As GetaaProExpensesPdfByFundCodeResponse
    
    ''' <summary>
    ''' The ReplyAction is built from two literals that join to
    ''' GetaaProExpensesPdfByFundCode_StockCodeResponse. A stray character at the split would make
    ''' the client reject the server's reply as mismatched.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDraraNoService/GetaaProExpensesPdfByFundCode_StockCode", ReplyAction:="http://tempuri.org/IDraraNoService/GetaaProExpensesPdfByFundCode_StockC"& _ 
        "odeResponse"),  _
     Global.System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDraraNoService/GetaaProExpensesPdfByFundCode_StockCodeSe"& _ 
        "rviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetaaProExpensesPdfByFundCode_StockCode(ByVal request As GetaaProExpensesPdfByFundCode_StockCodeRequest) As GetaaProExpensesPdfByFundCode_StockCodeResponse
    
    ''' <summary>
    ''' The longest Action chain in the contract. Both ReplyAction and the fault Action are split
    ''' across lines, and each must join to exactly the operation name plus Response, or plus
    ''' ServiceFaultFault, to match what the service sends.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDraraNoService/GetaaProExpensesPdfByFundCode_StockCode_ExpenseCode", ReplyAction:="http://tempuri.org/IDraraNoService/GetaaProExpensesPdfByFundCode_Stock"& _ 
        "Code_ExpenseCodeResponse"),  _
     Global.System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDraraNoService/GetaaProExpensesPdfByFundCode_StockCode_Expense"& _ 
        "CodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetaaProExpensesPdfByFundCode_StockCode_ExpenseCode(ByVal request As GetaaProExpensesPdfByFundCode_StockCode_ExpenseCodeRequest) As GetaaProExpensesPdfByFundCode_StockCode_ExpenseCodeResponse
    
    ''' <summary>
    ''' Write operation for the BoProValuationHst records read by the three Get operations below,
    ''' following the same single request and response pattern as every other Update_ here.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDraraNoService/Update_BoProValuationHst", ReplyAction:="http://tempuri.org/IDraraNoService/Update_BoProValuationHstResponse"),  _
     Global.System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDraraNoService/Update_BoProValuationHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Update_BoProValuationHst(ByVal request As Update_BoProValuationHstRequest) As Update_BoProValuationHstResponse
    
    ''' <summary>
    ''' The read in this group with no key in its name. Any filtering depends only on what
    ''' GetBoProValuationHstRequest carries, which this contract does not constrain.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDraraNoService/GetBoProValuationHst", ReplyAction:="http://tempuri.org/IDraraNoService/GetBoProValuationHstResponse"),  _
     Global.System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDraraNoService/GetBoProValuationHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetBoProValuationHst(ByVal request As GetBoProValuationHstRequest) As GetBoProValuationHstResponse
    
    ''' <summary>
    ''' Narrows the valuation read by code, as the name states. Its fault Action splits "Fa" &amp;
    ''' "ult", which joins to the same ServiceFaultFault suffix used throughout.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDraraNoService/GetBoProValuationHstByCode", ReplyAction:="http://tempuri.org/IDraraNoService/GetBoProValuationHstByCodeResponse"),  _
     Global.System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDraraNoService/GetBoProValuationHstByCodeServiceFaultFa" &  _
        "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetBoProValuationHstByCode(ByVal request As GetBoProValuationHstByCodeRequest) As GetBoProValuationHstByCodeResponse
    
    ''' <summary>
    ''' Adds a value date to the by-code read. How that date is written on the wire depends on the
    ''' request type's member type under XmlSerializer, which must match the format the service
    ''' expects.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDraraNoService/GetBoProValuationHstByCode_ValueDate", ReplyAction:="http://tempuri.org/IDraraNoService/GetBoProValuationHstByCode_ValueDateRe"& _ 
        "sponse"),  _
     Global.System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDraraNoService/GetBoProValuationHstByCode_ValueDateSer"& _ 
        "viceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetBoProValuationHstByCode_ValueDate(ByVal request As GetBoProValuationHstByCode_ValueDateRequest) As GetBoProValuationHstByCode_ValueDateResponse
    
    ''' <summary>
    ''' Write operation for the BoProExpPaymentTrn records, read back below by transaction ID or by
    ''' stock code through two independent operations.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDraraNoService/Update_BoProExpPaymentTrn", ReplyAction:="http://tempuri.org/IDraraNoService/Update_BoProExpPaymentTrnResponse"),  _
     Global.System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDraraNoService/Update_BoProExpPaymentTrnServiceFaultFau" &  _
        "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Update_BoProExpPaymentTrn(ByVal request As Update_BoProExpPaymentTrnRequest) As Update_BoProExpPaymentTrnResponse
    
    ''' <summary>
    ''' Reads by TrxID. It has the same ServiceFault contract as every other operation, so callers
    ''' can handle faults from any of them with one FaultException(Of ServiceFault) handler.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDraraNoService/GetBoProExpPaymentTrnByTrxID", ReplyAction:="http://tempuri.org/IDraraNoService/GetBoProExpPaymentTrnByTrxIDResponse"),  _
     Global.System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDraraNoService/GetBoProExpPaymentTrnByTrxIDServiceFaultF" &  _
        "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetBoProExpPaymentTrnByTrxID(ByVal request As GetBoProExpPaymentTrnByTrxIDRequest) As GetBoProExpPaymentTrnByTrxIDResponse
    
    ''' <summary>
    ''' The last operation. Its ReplyAction literal ends with an appended empty literal, so the
    ''' joined string is just GetBoProExpPaymentTrnByStockCodeResponse, in the same form as the
    ''' other replies.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IDraraNoService/GetBoProExpPaymentTrnByStockCode", ReplyAction:="http://tempuri.org/IDraraNoService/GetBoProExpPaymentTrnByStockCodeResponse"& _ 
        ""),  _
     Global.System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IDraraNoService/GetBoProExpPaymentTrnByStockCodeServiceFa"& _ 
        "ultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetBoProExpPaymentTrnByStockCode(ByVal request As GetBoProExpPaymentTrnByStockCodeRequest) As GetBoProExpPaymentTrnByStockCodeResponse
    
End Interface
End Namespace
