' Gives callers typed, blocking access to a remote limit, veto and breach service through a WCF
' channel that ClientBase builds from the endpoint chosen at construction. Every operation but one
' comes as a pair: a member that implements the ILimitEngineService contract by passing a request
' message object straight to the channel, and a public overload that takes plain arguments, copies
' them into that request object, calls the contract member through an interface cast and unpacks
' the response. Values that travel both ways are ByRef parameters, written into the request before
' the call and overwritten from the response after it. The proxy keeps no state of its own beyond
' the channel, so calls can come in any order, and ClientBase opens the channel on the first call
' if the caller has not opened it.
Namespace RS_LimitEngine
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over every member of this class, so stepping
    ''' into a call lands in the caller or in the service side, never inside these wrappers; set
    ''' breakpoints around the call sites instead.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class LimitEngineServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_LimitEngine.ILimitEngineService)
        Implements PelnoVik.RS_LimitEngine.ILimitEngineService
        
        ''' <summary>
        ''' Uses the single client endpoint in configuration whose contract is ILimitEngineService;
        ''' ClientBase throws InvalidOperationException if there is none or more than one, so add a
        ''' name through another constructor once a second endpoint is configured.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Loads binding, address and behaviors from the client endpoint element with this name; a
        ''' name that matches no element fails here, not on the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviors of the named endpoint but replaces its address with this
        ''' string, which is turned into an EndpointAddress, so a string that is not a usable
        ''' absolute URI fails at construction.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but the EndpointAddress object can also carry identity and
        ''' headers that a bare string cannot express.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client from code alone, without reading an endpoint element, so nothing from
        ''' the configuration file applies to this endpoint unless it is set on the binding or added
        ''' later.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Contract member that forwards the request message unchanged and returns the response
        ''' message; EditorBrowsable Advanced hides it from IntelliSense so callers normally use the
        ''' argument overload below, which reaches this member through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLimit(ByVal request As PelnoVik.RS_LimitEngine.GetLimitRequest) As PelnoVik.RS_LimitEngine.GetLimitResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetLimit
            ' Faults, timeouts and communication errors from the channel propagate out of here
            ' unchanged; once the channel is faulted, the ClientBase instance cannot make further
            ' calls and is normally aborted and replaced.
            Return MyBase.Channel.GetLimit(request)
        End Function
        
        ''' <summary>
        ''' r_bLimitFlag and r_dThreshold go both ways: the caller's values are sent and then
        ''' replaced by the values in the response, while the Double return value comes from
        ''' GetLimitResult. With ByRef, VB writes back only into variables (and properties); a
        ''' literal or other expression passed there silently loses the returned value.
        ''' </summary>
        Public Function GetLimit(ByRef r_bLimitFlag As Boolean, ByVal v_strFundCode As String, ByVal v_strStockCode As String, ByVal v_strTrnMode As String, ByVal v_strOrderAllo As String, ByVal v_iSettleLeg As Integer, ByVal iCashLimit As Integer, ByRef r_dThreshold As Double) As Double
            ' A fresh request object per call, so nothing from an earlier call leaks into this
            ' one.
            Dim inValue As PelnoVik.RS_LimitEngine.GetLimitRequest = New PelnoVik.RS_LimitEngine.GetLimitRequest()
            inValue.r_bLimitFlag = r_bLimitFlag
            inValue.v_strFundCode = v_strFundCode
            inValue.v_strStockCode = v_strStockCode
            inValue.v_strTrnMode = v_strTrnMode
            inValue.v_strOrderAllo = v_strOrderAllo
            inValue.v_iSettleLeg = v_iSettleLeg
            inValue.iCashLimit = iCashLimit
            inValue.r_dThreshold = r_dThreshold
            ' The cast reaches the contract member whatever name it is declared under in this
            ' class; if the call throws, the two copy-back lines below never run, so the caller's
            ' flag and threshold keep exactly the values they were passed with.
            Dim retVal As PelnoVik.RS_LimitEngine.GetLimitResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetLimit(inValue)
            ' Copy-back happens only after a reply arrives, so the caller never sees a
            ' half-updated pair; for example a caller that passed False and 0 ends up holding
            ' whatever flag and threshold the response carried.
            r_bLimitFlag = retVal.r_bLimitFlag
            r_dThreshold = retVal.r_dThreshold
            ' The limit is returned as the service sent it; no range or sign check is made here.
            Return retVal.GetLimitResult
        End Function
        
        ''' <summary>
        ''' Contract member for GetLimitDetails; it sends the request message as given and returns
        ''' the whole response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLimitDetails(ByVal request As PelnoVik.RS_LimitEngine.GetLimitDetailsRequest) As PelnoVik.RS_LimitEngine.GetLimitDetailsResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetLimitDetails
            Return MyBase.Channel.GetLimitDetails(request)
        End Function
        
        ''' <summary>
        ''' Every argument is ByVal and only sent, so nothing flows back except the typed DsProRskMo
        ''' table, which is handed over exactly as the response carries it, with no check for
        ''' Nothing or for an empty table.
        ''' </summary>
        Public Function GetLimitDetails(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sTranMode As String, ByVal v_sOrderAllo As String, ByVal v_iSettleLeg As Integer, ByVal v_iCashLimit As Integer, ByVal v_dTranPrice As Double) As DsProRskMo.sp_LimitEngineDataTable
            Dim inValue As PelnoVik.RS_LimitEngine.GetLimitDetailsRequest = New PelnoVik.RS_LimitEngine.GetLimitDetailsRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTranMode = v_sTranMode
            inValue.v_sOrderAllo = v_sOrderAllo
            inValue.v_iSettleLeg = v_iSettleLeg
            inValue.v_iCashLimit = v_iCashLimit
            inValue.v_dTranPrice = v_dTranPrice
            Dim retVal As PelnoVik.RS_LimitEngine.GetLimitDetailsResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetLimitDetails(inValue)
            Return retVal.GetLimitDetailsResult
        End Function
        
        ''' <summary>
        ''' Contract member for GetLimit_Batch, forwarding the request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLimit_Batch(ByVal request As PelnoVik.RS_LimitEngine.GetLimit_BatchRequest) As PelnoVik.RS_LimitEngine.GetLimit_BatchResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetLimit_Batch
            Return MyBase.Channel.GetLimit_Batch(request)
        End Function
        
        ''' <summary>
        ''' Sends only an allocation value and a total amount in one request and returns the
        ''' service's typed table as is; the caller gets the whole set of rows back at once rather
        ''' than one limit per call.
        ''' </summary>
        Public Function GetLimit_Batch(ByVal v_OrderAllo As String, ByVal v_dTotalProceed As Double) As DsProRskMo.sp_LimitEngineDataTable
            Dim inValue As PelnoVik.RS_LimitEngine.GetLimit_BatchRequest = New PelnoVik.RS_LimitEngine.GetLimit_BatchRequest()
            inValue.v_OrderAllo = v_OrderAllo
            inValue.v_dTotalProceed = v_dTotalProceed
            Dim retVal As PelnoVik.RS_LimitEngine.GetLimit_BatchResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetLimit_Batch(inValue)
            Return retVal.GetLimit_BatchResult
        End Function
        
        ''' <summary>
        ''' This member implements GetLimit_Batch_Cash under a different name, so it can be called
        ''' only through the interface, which is how the public Sub below reaches it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_LimitEngine_ILimitEngineService_GetLimit_Batch_Cash(ByVal request As PelnoVik.RS_LimitEngine.GetLimit_Batch_CashRequest) As PelnoVik.RS_LimitEngine.GetLimit_Batch_CashResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetLimit_Batch_Cash
            Return MyBase.Channel.GetLimit_Batch_Cash(request)
        End Function
        
        ''' <summary>
        ''' The DataTable is a round trip: the table passed in is sent, and on return the caller's
        ''' variable is pointed at the table carried by the response.
        ''' </summary>
        Public Sub GetLimit_Batch_Cash(ByRef v_DataTable As System.Data.DataTable)
            Dim inValue As PelnoVik.RS_LimitEngine.GetLimit_Batch_CashRequest = New PelnoVik.RS_LimitEngine.GetLimit_Batch_CashRequest()
            ' The request holds the caller's table reference for the duration of the call.
            inValue.v_DataTable = v_DataTable
            Dim retVal As PelnoVik.RS_LimitEngine.GetLimit_Batch_CashResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetLimit_Batch_Cash(inValue)
            ' Only the variable passed ByRef is repointed; any other reference the caller kept to
            ' the table it sent is not updated by this assignment, so read results through the
            ' ByRef variable. If the call throws, the variable keeps the table it was passed with.
            v_DataTable = retVal.v_DataTable
        End Sub
        
        ''' <summary>
        ''' Contract member for GetLimit_Cash, forwarding the request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLimit_Cash(ByVal request As PelnoVik.RS_LimitEngine.GetLimit_CashRequest) As PelnoVik.RS_LimitEngine.GetLimit_CashResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetLimit_Cash
            Return MyBase.Channel.GetLimit_Cash(request)
        End Function
        
        ''' <summary>
        ''' v_sVeto, v_iLimitTenor, v_dLimitThreshold and v_dLimitRuleMax are in-out; the fund code,
        ''' stock code and v_sTempTranID are only sent. A Sub rather than a Function, so every
        ''' result reaches the caller through those four ByRef arguments.
        ''' </summary>
        Public Sub GetLimit_Cash(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByRef v_sVeto As String, ByRef v_iLimitTenor As Integer, ByRef v_dLimitThreshold As Double, ByRef v_dLimitRuleMax As Double, ByVal v_sTempTranID As String)
            Dim inValue As PelnoVik.RS_LimitEngine.GetLimit_CashRequest = New PelnoVik.RS_LimitEngine.GetLimit_CashRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sVeto = v_sVeto
            inValue.v_iLimitTenor = v_iLimitTenor
            inValue.v_dLimitThreshold = v_dLimitThreshold
            inValue.v_dLimitRuleMax = v_dLimitRuleMax
            ' The current values of the four ByRef arguments are sent too, so the service receives
            ' whatever the caller's variables held before the call.
            inValue.v_sTempTranID = v_sTempTranID
            ' If this call fails, none of the four values below are updated, so the caller's
            ' variables stay as they were on entry.
            Dim retVal As PelnoVik.RS_LimitEngine.GetLimit_CashResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetLimit_Cash(inValue)
            ' All four outputs are copied from the same response, so they always belong to one
            ' reply; for example a caller that passed tenor 0 ends up with the tenor the response
            ' carried, even if that is also 0.
            v_sVeto = retVal.v_sVeto
            v_iLimitTenor = retVal.v_iLimitTenor
            v_dLimitThreshold = retVal.v_dLimitThreshold
            v_dLimitRuleMax = retVal.v_dLimitRuleMax
        End Sub
        
        ''' <summary>
        ''' Contract member for GetBreachDetails_Transaction, forwarding the request message to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetBreachDetails_Transaction(ByVal request As PelnoVik.RS_LimitEngine.GetBreachDetails_TransactionRequest) As PelnoVik.RS_LimitEngine.GetBreachDetails_TransactionResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetBreachDetails_Transaction
            Return MyBase.Channel.GetBreachDetails_Transaction(request)
        End Function
        
        ''' <summary>
        ''' All eight arguments are only sent; the result is an untyped DataTable, unlike the typed
        ''' tables of GetLimitDetails and the breach queries, so callers reach its columns by name
        ''' or index with no compile-time checking.
        ''' </summary>
        Public Function GetBreachDetails_Transaction(ByVal v_strFundCode As String, ByVal v_strStockCode As String, ByVal v_dTranAmount As Double, ByVal v_strTranMode As String, ByVal v_strOrderAllo As String, ByVal v_iSettleLeg As Integer, ByVal v_iCashFlag As Integer, ByVal v_sTempTranID As String) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_LimitEngine.GetBreachDetails_TransactionRequest = New PelnoVik.RS_LimitEngine.GetBreachDetails_TransactionRequest()
            inValue.v_strFundCode = v_strFundCode
            inValue.v_strStockCode = v_strStockCode
            inValue.v_dTranAmount = v_dTranAmount
            inValue.v_strTranMode = v_strTranMode
            inValue.v_strOrderAllo = v_strOrderAllo
            inValue.v_iSettleLeg = v_iSettleLeg
            inValue.v_iCashFlag = v_iCashFlag
            inValue.v_sTempTranID = v_sTempTranID
            ' The response's result table is returned without a Nothing check.
            Dim retVal As PelnoVik.RS_LimitEngine.GetBreachDetails_TransactionResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetBreachDetails_Transaction(inValue)
            Return retVal.GetBreachDetails_TransactionResult
        End Function
        
        ''' <summary>
        ''' Contract member for GetBreachDetails_DataTable, forwarding the request message to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetBreachDetails_DataTable(ByVal request As PelnoVik.RS_LimitEngine.GetBreachDetails_DataTableRequest) As PelnoVik.RS_LimitEngine.GetBreachDetails_DataTableResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetBreachDetails_DataTable
            Return MyBase.Channel.GetBreachDetails_DataTable(request)
        End Function
        
        ''' <summary>
        ''' v_DT is ByVal and only sent: any change the service makes to it is not read back from
        ''' the response, and the breach details arrive as a separate untyped table in the return
        ''' value.
        ''' </summary>
        Public Function GetBreachDetails_DataTable(ByVal v_DT As System.Data.DataTable, ByVal v_strStockCode As String, ByVal v_strTranMode As String, ByVal v_strOrderAllo As String, ByVal v_iSettleLeg As Integer, ByVal v_ProductType As String) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_LimitEngine.GetBreachDetails_DataTableRequest = New PelnoVik.RS_LimitEngine.GetBreachDetails_DataTableRequest()
            inValue.v_DT = v_DT
            inValue.v_strStockCode = v_strStockCode
            inValue.v_strTranMode = v_strTranMode
            inValue.v_strOrderAllo = v_strOrderAllo
            inValue.v_iSettleLeg = v_iSettleLeg
            inValue.v_ProductType = v_ProductType
            Dim retVal As PelnoVik.RS_LimitEngine.GetBreachDetails_DataTableResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetBreachDetails_DataTable(inValue)
            Return retVal.GetBreachDetails_DataTableResult
        End Function
        
        ''' <summary>
        ''' Contract member for GetDealerFOTotal, forwarding the request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDealerFOTotal(ByVal request As PelnoVik.RS_LimitEngine.GetDealerFOTotalRequest) As PelnoVik.RS_LimitEngine.GetDealerFOTotalResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetDealerFOTotal
            Return MyBase.Channel.GetDealerFOTotal(request)
        End Function
        
        ''' <summary>
        ''' Six string filters go out, one Double total comes back from the response; no argument is
        ''' validated here, so empty or Nothing strings are passed to the service as they are.
        ''' </summary>
        Public Function GetDealerFOTotal(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sCPCode As String, ByVal v_sType As String, ByVal v_sDealer As String, ByVal v_sOrderAllo As String) As Double
            Dim inValue As PelnoVik.RS_LimitEngine.GetDealerFOTotalRequest = New PelnoVik.RS_LimitEngine.GetDealerFOTotalRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sType = v_sType
            inValue.v_sDealer = v_sDealer
            inValue.v_sOrderAllo = v_sOrderAllo
            Dim retVal As PelnoVik.RS_LimitEngine.GetDealerFOTotalResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetDealerFOTotal(inValue)
            Return retVal.GetDealerFOTotalResult
        End Function
        
        ''' <summary>
        ''' Contract member for GetPriceLimitByStock_TranType, forwarding the request message to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPriceLimitByStock_TranType(ByVal request As PelnoVik.RS_LimitEngine.GetPriceLimitByStock_TranTypeRequest) As PelnoVik.RS_LimitEngine.GetPriceLimitByStock_TranTypeResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetPriceLimitByStock_TranType
            Return MyBase.Channel.GetPriceLimitByStock_TranType(request)
        End Function
        
        ''' <summary>
        ''' Looks up one Double by stock code and transaction type; both arguments are only sent.
        ''' </summary>
        Public Function GetPriceLimitByStock_TranType(ByVal v_sStockCode As String, ByVal v_sTranType As String) As Double
            Dim inValue As PelnoVik.RS_LimitEngine.GetPriceLimitByStock_TranTypeRequest = New PelnoVik.RS_LimitEngine.GetPriceLimitByStock_TranTypeRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTranType = v_sTranType
            Dim retVal As PelnoVik.RS_LimitEngine.GetPriceLimitByStock_TranTypeResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetPriceLimitByStock_TranType(inValue)
            Return retVal.GetPriceLimitByStock_TranTypeResult
        End Function
        
        ''' <summary>
        ''' Contract member for GetTenorLimit, forwarding the request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTenorLimit(ByVal request As PelnoVik.RS_LimitEngine.GetTenorLimitRequest) As PelnoVik.RS_LimitEngine.GetTenorLimitResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetTenorLimit
            Return MyBase.Channel.GetTenorLimit(request)
        End Function
        
        ''' <summary>
        ''' Returns the Integer result for a fund code and product type, passed through without
        ''' conversion.
        ''' </summary>
        Public Function GetTenorLimit(ByVal v_sFundCode As String, ByVal v_sProductType As String) As Integer
            Dim inValue As PelnoVik.RS_LimitEngine.GetTenorLimitRequest = New PelnoVik.RS_LimitEngine.GetTenorLimitRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sProductType = v_sProductType
            Dim retVal As PelnoVik.RS_LimitEngine.GetTenorLimitResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetTenorLimit(inValue)
            Return retVal.GetTenorLimitResult
        End Function
        
        ''' <summary>
        ''' Contract member for GetDealerLimit, forwarding the request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDealerLimit(ByVal request As PelnoVik.RS_LimitEngine.GetDealerLimitRequest) As PelnoVik.RS_LimitEngine.GetDealerLimitResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetDealerLimit
            Return MyBase.Channel.GetDealerLimit(request)
        End Function
        
        ''' <summary>
        ''' v_bLimitFlag is in-out: the caller's flag is sent and replaced by the response's flag,
        ''' while the Double limit is the return value; on failure the flag is left unchanged.
        ''' </summary>
        Public Function GetDealerLimit(ByRef v_bLimitFlag As Boolean, ByVal v_sStockCode As String, ByVal v_sOrderAllo As String) As Double
            Dim inValue As PelnoVik.RS_LimitEngine.GetDealerLimitRequest = New PelnoVik.RS_LimitEngine.GetDealerLimitRequest()
            inValue.v_bLimitFlag = v_bLimitFlag
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sOrderAllo = v_sOrderAllo
            Dim retVal As PelnoVik.RS_LimitEngine.GetDealerLimitResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetDealerLimit(inValue)
            v_bLimitFlag = retVal.v_bLimitFlag
            Return retVal.GetDealerLimitResult
        End Function
        
        ''' <summary>
        ''' Contract member for GetDealerLimit_SBL, forwarding the request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDealerLimit_SBL(ByVal request As PelnoVik.RS_LimitEngine.GetDealerLimit_SBLRequest) As PelnoVik.RS_LimitEngine.GetDealerLimit_SBLResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetDealerLimit_SBL
            Return MyBase.Channel.GetDealerLimit_SBL(request)
        End Function
        
        ''' <summary>
        ''' v_dtTradeDate is ByRef, so after a successful call the caller's Date variable holds the
        ''' date from the response, which may differ from the one sent; a date passed as an
        ''' expression rather than a variable loses that returned value.
        ''' </summary>
        Public Function GetDealerLimit_SBL(ByRef v_dtTradeDate As Date, ByVal v_sDealer As String, ByVal v_sStockCode As String, ByVal v_sCPCode As String) As Double
            Dim inValue As PelnoVik.RS_LimitEngine.GetDealerLimit_SBLRequest = New PelnoVik.RS_LimitEngine.GetDealerLimit_SBLRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sDealer = v_sDealer
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sCPCode = v_sCPCode
            Dim retVal As PelnoVik.RS_LimitEngine.GetDealerLimit_SBLResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetDealerLimit_SBL(inValue)
            v_dtTradeDate = retVal.v_dtTradeDate
            Return retVal.GetDealerLimit_SBLResult
        End Function
        
        ''' <summary>
        ''' Contract member for GetSBLUnitLimitByFundStock, forwarding the request message to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSBLUnitLimitByFundStock(ByVal request As PelnoVik.RS_LimitEngine.GetSBLUnitLimitByFundStockRequest) As PelnoVik.RS_LimitEngine.GetSBLUnitLimitByFundStockResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetSBLUnitLimitByFundStock
            Return MyBase.Channel.GetSBLUnitLimitByFundStock(request)
        End Function
        
        ''' <summary>
        ''' Both codes are only sent; the Double result is returned as the response carries it.
        ''' </summary>
        Public Function GetSBLUnitLimitByFundStock(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Double
            Dim inValue As PelnoVik.RS_LimitEngine.GetSBLUnitLimitByFundStockRequest = New PelnoVik.RS_LimitEngine.GetSBLUnitLimitByFundStockRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_LimitEngine.GetSBLUnitLimitByFundStockResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetSBLUnitLimitByFundStock(inValue)
            Return retVal.GetSBLUnitLimitByFundStockResult
        End Function
        
        ''' <summary>
        ''' Contract member for UTFComplianceCheck, forwarding the request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UTFComplianceCheck(ByVal request As PelnoVik.RS_LimitEngine.UTFComplianceCheckRequest) As PelnoVik.RS_LimitEngine.UTFComplianceCheckResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.UTFComplianceCheck
            Return MyBase.Channel.UTFComplianceCheck(request)
        End Function
        
        ''' <summary>
        ''' Sends both an amount and a unit count together with the value date and transaction code;
        ''' the result is an untyped DataTable returned without checks.
        ''' </summary>
        Public Function UTFComplianceCheck(ByVal v_qFundCode As String, ByVal v_qStockCode As String, ByVal v_sTrnCode As String, ByVal v_dtValDate As Date, ByVal v_dAmount As Double, ByVal v_dUnit As Double) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_LimitEngine.UTFComplianceCheckRequest = New PelnoVik.RS_LimitEngine.UTFComplianceCheckRequest()
            inValue.v_qFundCode = v_qFundCode
            inValue.v_qStockCode = v_qStockCode
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtValDate = v_dtValDate
            inValue.v_dAmount = v_dAmount
            inValue.v_dUnit = v_dUnit
            Dim retVal As PelnoVik.RS_LimitEngine.UTFComplianceCheckResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).UTFComplianceCheck(inValue)
            Return retVal.UTFComplianceCheckResult
        End Function
        
        ''' <summary>
        ''' Contract member for GetVetoByFundStock, forwarding the request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetVetoByFundStock(ByVal request As PelnoVik.RS_LimitEngine.GetVetoByFundStockRequest) As PelnoVik.RS_LimitEngine.GetVetoByFundStockResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetVetoByFundStock
            Return MyBase.Channel.GetVetoByFundStock(request)
        End Function
        
        ''' <summary>
        ''' Two results from one reply: the Boolean return value and the Veto string written back
        ''' through the ByRef argument. Because Veto is also sent, its value on entry reaches the
        ''' service; if the call throws, Veto keeps that entry value.
        ''' </summary>
        Public Function GetVetoByFundStock(ByVal FundCode As String, ByVal StockCode As String, ByRef Veto As String, ByVal ProductType As String) As Boolean
            Dim inValue As PelnoVik.RS_LimitEngine.GetVetoByFundStockRequest = New PelnoVik.RS_LimitEngine.GetVetoByFundStockRequest()
            inValue.FundCode = FundCode
            inValue.StockCode = StockCode
            inValue.Veto = Veto
            inValue.ProductType = ProductType
            Dim retVal As PelnoVik.RS_LimitEngine.GetVetoByFundStockResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetVetoByFundStock(inValue)
            Veto = retVal.Veto
            Return retVal.GetVetoByFundStockResult
        End Function
        
        ''' <summary>
        ''' Contract member for GetVetoByFundStockWithSS, forwarding the request message to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetVetoByFundStockWithSS(ByVal request As PelnoVik.RS_LimitEngine.GetVetoByFundStockWithSSRequest) As PelnoVik.RS_LimitEngine.GetVetoByFundStockWithSSResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetVetoByFundStockWithSS
            Return MyBase.Channel.GetVetoByFundStockWithSS(request)
        End Function
        
        ''' <summary>
        ''' Works like GetVetoByFundStock, with ov_bShortSell as an extra ByVal argument that is
        ''' only sent, never read back, even though its prefix differs from the other parameters.
        ''' </summary>
        Public Function GetVetoByFundStockWithSS(ByVal FundCode As String, ByVal StockCode As String, ByRef Veto As String, ByVal ov_bShortSell As Boolean, ByVal ProductType As String) As Boolean
            Dim inValue As PelnoVik.RS_LimitEngine.GetVetoByFundStockWithSSRequest = New PelnoVik.RS_LimitEngine.GetVetoByFundStockWithSSRequest()
            inValue.FundCode = FundCode
            inValue.StockCode = StockCode
            inValue.Veto = Veto
            inValue.ov_bShortSell = ov_bShortSell
            inValue.ProductType = ProductType
            Dim retVal As PelnoVik.RS_LimitEngine.GetVetoByFundStockWithSSResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetVetoByFundStockWithSS(inValue)
            Veto = retVal.Veto
            Return retVal.GetVetoByFundStockWithSSResult
        End Function
        
        ''' <summary>
        ''' This member implements UpdateBreachAprTrn under a different name, so it is reachable
        ''' only through the interface, as the public Sub below does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_LimitEngine_ILimitEngineService_UpdateBreachAprTrn(ByVal request As PelnoVik.RS_LimitEngine.UpdateBreachAprTrnRequest) As PelnoVik.RS_LimitEngine.UpdateBreachAprTrnResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.UpdateBreachAprTrn
            Return MyBase.Channel.UpdateBreachAprTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends DT and discards the response message; returning normally only means the service
        ''' replied. Nothing is read back, so values the service may assign while storing the rows
        ''' are not merged into the caller's DT.
        ''' </summary>
        Public Sub UpdateBreachAprTrn(ByVal DT As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable)
            Dim inValue As PelnoVik.RS_LimitEngine.UpdateBreachAprTrnRequest = New PelnoVik.RS_LimitEngine.UpdateBreachAprTrnRequest()
            inValue.DT = DT
            ' The response object is dropped, so there is no result to check; failures surface
            ' only as exceptions from this call.
            CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).UpdateBreachAprTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' This member implements UpdateBreachDetailTrn under a different name, reachable only
        ''' through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_LimitEngine_ILimitEngineService_UpdateBreachDetailTrn(ByVal request As PelnoVik.RS_LimitEngine.UpdateBreachDetailTrnRequest) As PelnoVik.RS_LimitEngine.UpdateBreachDetailTrnResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.UpdateBreachDetailTrn
            Return MyBase.Channel.UpdateBreachDetailTrn(request)
        End Function
        
        ''' <summary>
        ''' Same send-and-discard pattern as UpdateBreachAprTrn, for the breach detail table.
        ''' </summary>
        Public Sub UpdateBreachDetailTrn(ByVal DT As DsProRskMo._FoDORDAVIOBreachDetailTrnDataTable)
            Dim inValue As PelnoVik.RS_LimitEngine.UpdateBreachDetailTrnRequest = New PelnoVik.RS_LimitEngine.UpdateBreachDetailTrnRequest()
            inValue.DT = DT
            CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).UpdateBreachDetailTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' This member implements GetBreachAprTrnByProductType under a different name, reachable
        ''' only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_LimitEngine_ILimitEngineService_GetBreachAprTrnByProductType(ByVal request As PelnoVik.RS_LimitEngine.GetBreachAprTrnByProductTypeRequest) As PelnoVik.RS_LimitEngine.GetBreachAprTrnByProductTypeResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetBreachAprTrnByProductType
            Return MyBase.Channel.GetBreachAprTrnByProductType(request)
        End Function
        
        ''' <summary>
        ''' Returns the typed breach approval table for one product type, the same table type that
        ''' UpdateBreachAprTrn sends, so rows read here can be edited and sent back through it.
        ''' </summary>
        Public Function GetBreachAprTrnByProductType(ByVal v_strProductType As String) As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable
            Dim inValue As PelnoVik.RS_LimitEngine.GetBreachAprTrnByProductTypeRequest = New PelnoVik.RS_LimitEngine.GetBreachAprTrnByProductTypeRequest()
            inValue.v_strProductType = v_strProductType
            Dim retVal As PelnoVik.RS_LimitEngine.GetBreachAprTrnByProductTypeResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetBreachAprTrnByProductType(inValue)
            Return retVal.GetBreachAprTrnByProductTypeResult
        End Function
        
        ''' <summary>
        ''' Contract member for GetBreachAprTrnByProductType_TradeDate, forwarding the request
        ''' message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetBreachAprTrnByProductType_TradeDate(ByVal request As PelnoVik.RS_LimitEngine.GetBreachAprTrnByProductType_TradeDateRequest) As PelnoVik.RS_LimitEngine.GetBreachAprTrnByProductType_TradeDateResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetBreachAprTrnByProductType_TradeDate
            Return MyBase.Channel.GetBreachAprTrnByProductType_TradeDate(request)
        End Function
        
        ''' <summary>
        ''' Narrows the product-type query by a trade date; both values are only sent.
        ''' </summary>
        Public Function GetBreachAprTrnByProductType_TradeDate(ByVal v_strProductType As String, ByVal v_dtTradeDate As Date) As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable
            Dim inValue As PelnoVik.RS_LimitEngine.GetBreachAprTrnByProductType_TradeDateRequest = New PelnoVik.RS_LimitEngine.GetBreachAprTrnByProductType_TradeDateRequest()
            inValue.v_strProductType = v_strProductType
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_LimitEngine.GetBreachAprTrnByProductType_TradeDateResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetBreachAprTrnByProductType_TradeDate(inValue)
            Return retVal.GetBreachAprTrnByProductType_TradeDateResult
        End Function
        
        ''' <summary>
        ''' Contract member for this breach approval query, forwarding the request message to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByType(ByVal request As PelnoVik.RS_LimitEngine.GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByTypeRequest) As PelnoVik.RS_LimitEngine.GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByTypeResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByType
            Return MyBase.Channel.GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByType(request)
        End Function
        
        ''' <summary>
        ''' Five string filters go out in one request; the typed breach approval table comes back as
        ''' the response carries it.
        ''' </summary>
        Public Function GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByType(ByVal v_sDealer As String, ByVal v_sComplianceAssetClass As String, ByVal v_sBreachType As String, ByVal v_sApprovalFlag As String, ByVal v_sType As String) As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable
            Dim inValue As PelnoVik.RS_LimitEngine.GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByTypeRequest = New PelnoVik.RS_LimitEngine.GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByTypeRequest()
            inValue.v_sDealer = v_sDealer
            inValue.v_sComplianceAssetClass = v_sComplianceAssetClass
            inValue.v_sBreachType = v_sBreachType
            inValue.v_sApprovalFlag = v_sApprovalFlag
            inValue.v_sType = v_sType
            Dim retVal As PelnoVik.RS_LimitEngine.GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByTypeResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByType(inValue)
            Return retVal.GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByTypeResult
        End Function
        
        ''' <summary>
        ''' This member implements GetBreachAprTrnByAdditionalLimitRequestList under a different
        ''' name, reachable only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_LimitEngine_ILimitEngineService_GetBreachAprTrnByAdditionalLimitRequestList(ByVal request As PelnoVik.RS_LimitEngine.GetBreachAprTrnByAdditionalLimitRequestListRequest) As PelnoVik.RS_LimitEngine.GetBreachAprTrnByAdditionalLimitRequestListResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetBreachAprTrnByAdditionalLimitRequestList
            Return MyBase.Channel.GetBreachAprTrnByAdditionalLimitRequestList(request)
        End Function
        
        ''' <summary>
        ''' Queries breach approval rows by trade date alone and returns the typed table unchanged.
        ''' </summary>
        Public Function GetBreachAprTrnByAdditionalLimitRequestList(ByVal v_dtTradeDate As Date) As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable
            Dim inValue As PelnoVik.RS_LimitEngine.GetBreachAprTrnByAdditionalLimitRequestListRequest = New PelnoVik.RS_LimitEngine.GetBreachAprTrnByAdditionalLimitRequestListRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_LimitEngine.GetBreachAprTrnByAdditionalLimitRequestListResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetBreachAprTrnByAdditionalLimitRequestList(inValue)
            Return retVal.GetBreachAprTrnByAdditionalLimitRequestListResult
        End Function
        
        ''' <summary>
        ''' This member implements GetBreachAprTrnByBreachID under a different name, reachable only
        ''' through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_LimitEngine_ILimitEngineService_GetBreachAprTrnByBreachID(ByVal request As PelnoVik.RS_LimitEngine.GetBreachAprTrnByBreachIDRequest) As PelnoVik.RS_LimitEngine.GetBreachAprTrnByBreachIDResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetBreachAprTrnByBreachID
            Return MyBase.Channel.GetBreachAprTrnByBreachID(request)
        End Function
        
        ''' <summary>
        ''' Returns a table rather than a single row, so an unknown breach ID does not raise an
        ''' error in this wrapper; the caller gets whatever table the response carries and must
        ''' check its rows.
        ''' </summary>
        Public Function GetBreachAprTrnByBreachID(ByVal v_strBreachID As String) As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable
            Dim inValue As PelnoVik.RS_LimitEngine.GetBreachAprTrnByBreachIDRequest = New PelnoVik.RS_LimitEngine.GetBreachAprTrnByBreachIDRequest()
            inValue.v_strBreachID = v_strBreachID
            Dim retVal As PelnoVik.RS_LimitEngine.GetBreachAprTrnByBreachIDResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetBreachAprTrnByBreachID(inValue)
            Return retVal.GetBreachAprTrnByBreachIDResult
        End Function
        
        ''' <summary>
        ''' This member implements GetBreachDetailByBreachID under a different name, reachable only
        ''' through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_LimitEngine_ILimitEngineService_GetBreachDetailByBreachID(ByVal request As PelnoVik.RS_LimitEngine.GetBreachDetailByBreachIDRequest) As PelnoVik.RS_LimitEngine.GetBreachDetailByBreachIDResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetBreachDetailByBreachID
            Return MyBase.Channel.GetBreachDetailByBreachID(request)
        End Function
        
        ''' <summary>
        ''' Returns the typed breach detail table for one breach ID, the same table type that
        ''' UpdateBreachDetailTrn sends.
        ''' </summary>
        Public Function GetBreachDetailByBreachID(ByVal v_strBreachID As String) As DsProRskMo._FoDORDAVIOBreachDetailTrnDataTable
            Dim inValue As PelnoVik.RS_LimitEngine.GetBreachDetailByBreachIDRequest = New PelnoVik.RS_LimitEngine.GetBreachDetailByBreachIDRequest()
            inValue.v_strBreachID = v_strBreachID
            Dim retVal As PelnoVik.RS_LimitEngine.GetBreachDetailByBreachIDResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetBreachDetailByBreachID(inValue)
            Return retVal.GetBreachDetailByBreachIDResult
        End Function
        
        ''' <summary>
        ''' Contract member for GetFEALimit, forwarding the request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFEALimit(ByVal request As PelnoVik.RS_LimitEngine.GetFEALimitRequest) As PelnoVik.RS_LimitEngine.GetFEALimitResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetFEALimit
            Return MyBase.Channel.GetFEALimit(request)
        End Function
        
        ''' <summary>
        ''' Fund code and end date are only sent; the result is an untyped DataTable returned
        ''' without checks.
        ''' </summary>
        Public Function GetFEALimit(ByVal v_sFundCode As String, ByVal v_dEndDate As Date) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_LimitEngine.GetFEALimitRequest = New PelnoVik.RS_LimitEngine.GetFEALimitRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dEndDate = v_dEndDate
            Dim retVal As PelnoVik.RS_LimitEngine.GetFEALimitResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetFEALimit(inValue)
            Return retVal.GetFEALimitResult
        End Function
        
        ''' <summary>
        ''' This member implements GetRadarAuditTrn under a different name, reachable only through
        ''' the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_LimitEngine_ILimitEngineService_GetRadarAuditTrn(ByVal request As PelnoVik.RS_LimitEngine.GetRadarAuditTrnRequest) As PelnoVik.RS_LimitEngine.GetRadarAuditTrnResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetRadarAuditTrn
            Return MyBase.Channel.GetRadarAuditTrn(request)
        End Function
        
        ''' <summary>
        ''' Returns a typed table from DsProGenBo rather than DsProRskMo, selected by CompanyID.
        ''' </summary>
        Public Function GetRadarAuditTrn(ByVal CompanyID As String) As DsProGenBo._RadarAuditTrnDataTable
            Dim inValue As PelnoVik.RS_LimitEngine.GetRadarAuditTrnRequest = New PelnoVik.RS_LimitEngine.GetRadarAuditTrnRequest()
            inValue.CompanyID = CompanyID
            Dim retVal As PelnoVik.RS_LimitEngine.GetRadarAuditTrnResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetRadarAuditTrn(inValue)
            Return retVal.GetRadarAuditTrnResult
        End Function
        
        ''' <summary>
        ''' The one operation with no request or response message objects: the Integer goes straight
        ''' to the channel and the Boolean comes straight back, so this single public member both
        ''' implements the contract and serves callers, with no interface cast.
        ''' </summary>
        Public Function GenRadarAuditAttributes(ByVal intProceess As Integer) As Boolean Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GenRadarAuditAttributes
            Return MyBase.Channel.GenRadarAuditAttributes(intProceess)
        End Function
        
        ''' <summary>
        ''' This member implements UpdateFoTempWorkingTrn under a different name, reachable only
        ''' through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_LimitEngine_ILimitEngineService_UpdateFoTempWorkingTrn(ByVal request As PelnoVik.RS_LimitEngine.UpdateFoTempWorkingTrnRequest) As PelnoVik.RS_LimitEngine.UpdateFoTempWorkingTrnResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.UpdateFoTempWorkingTrn
            Return MyBase.Channel.UpdateFoTempWorkingTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends the table and ignores the response, so only an exception signals failure and
        ''' nothing the service changes flows back into v_DT.
        ''' </summary>
        Public Sub UpdateFoTempWorkingTrn(ByVal v_DT As DsProRskMo.FoTempWorkingTrnDataTable)
            Dim inValue As PelnoVik.RS_LimitEngine.UpdateFoTempWorkingTrnRequest = New PelnoVik.RS_LimitEngine.UpdateFoTempWorkingTrnRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).UpdateFoTempWorkingTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' This member implements GetFoTempWorkingTrnBySectionID under a different name, reachable
        ''' only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_LimitEngine_ILimitEngineService_GetFoTempWorkingTrnBySectionID(ByVal request As PelnoVik.RS_LimitEngine.GetFoTempWorkingTrnBySectionIDRequest) As PelnoVik.RS_LimitEngine.GetFoTempWorkingTrnBySectionIDResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetFoTempWorkingTrnBySectionID
            Return MyBase.Channel.GetFoTempWorkingTrnBySectionID(request)
        End Function
        
        ''' <summary>
        ''' Returns the typed FoTempWorkingTrn table for one section ID, the table type
        ''' UpdateFoTempWorkingTrn sends back.
        ''' </summary>
        Public Function GetFoTempWorkingTrnBySectionID(ByVal v_sSectionID As String) As DsProRskMo.FoTempWorkingTrnDataTable
            Dim inValue As PelnoVik.RS_LimitEngine.GetFoTempWorkingTrnBySectionIDRequest = New PelnoVik.RS_LimitEngine.GetFoTempWorkingTrnBySectionIDRequest()
            inValue.v_sSectionID = v_sSectionID
            Dim retVal As PelnoVik.RS_LimitEngine.GetFoTempWorkingTrnBySectionIDResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetFoTempWorkingTrnBySectionID(inValue)
            Return retVal.GetFoTempWorkingTrnBySectionIDResult
        End Function
        
        ''' <summary>
        ''' This member implements GetFoTempWorkingTrnByTempTrnID under a different name, reachable
        ''' only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_LimitEngine_ILimitEngineService_GetFoTempWorkingTrnByTempTrnID(ByVal request As PelnoVik.RS_LimitEngine.GetFoTempWorkingTrnByTempTrnIDRequest) As PelnoVik.RS_LimitEngine.GetFoTempWorkingTrnByTempTrnIDResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetFoTempWorkingTrnByTempTrnID
            Return MyBase.Channel.GetFoTempWorkingTrnByTempTrnID(request)
        End Function
        
        ''' <summary>
        ''' Same table type, selected by v_sTempTrnID; a table rather than a row is returned, so
        ''' callers check the row count.
        ''' </summary>
        Public Function GetFoTempWorkingTrnByTempTrnID(ByVal v_sTempTrnID As String) As DsProRskMo.FoTempWorkingTrnDataTable
            Dim inValue As PelnoVik.RS_LimitEngine.GetFoTempWorkingTrnByTempTrnIDRequest = New PelnoVik.RS_LimitEngine.GetFoTempWorkingTrnByTempTrnIDRequest()
            inValue.v_sTempTrnID = v_sTempTrnID
            Dim retVal As PelnoVik.RS_LimitEngine.GetFoTempWorkingTrnByTempTrnIDResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetFoTempWorkingTrnByTempTrnID(inValue)
            Return retVal.GetFoTempWorkingTrnByTempTrnIDResult
        End Function
        
        ''' <summary>
        ''' This member implements GetFoTempWorkingTrnByProductType under a different name,
        ''' reachable only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_LimitEngine_ILimitEngineService_GetFoTempWorkingTrnByProductType(ByVal request As PelnoVik.RS_LimitEngine.GetFoTempWorkingTrnByProductTypeRequest) As PelnoVik.RS_LimitEngine.GetFoTempWorkingTrnByProductTypeResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetFoTempWorkingTrnByProductType
            Return MyBase.Channel.GetFoTempWorkingTrnByProductType(request)
        End Function
        
        ''' <summary>
        ''' Same table type, selected by product type.
        ''' </summary>
        Public Function GetFoTempWorkingTrnByProductType(ByVal v_sProductType As String) As DsProRskMo.FoTempWorkingTrnDataTable
            Dim inValue As PelnoVik.RS_LimitEngine.GetFoTempWorkingTrnByProductTypeRequest = New PelnoVik.RS_LimitEngine.GetFoTempWorkingTrnByProductTypeRequest()
            inValue.v_sProductType = v_sProductType
            Dim retVal As PelnoVik.RS_LimitEngine.GetFoTempWorkingTrnByProductTypeResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetFoTempWorkingTrnByProductType(inValue)
            Return retVal.GetFoTempWorkingTrnByProductTypeResult
        End Function
        
        ''' <summary>
        ''' This member implements GetFoTempWorkingTrnByUser under a different name, reachable only
        ''' through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_LimitEngine_ILimitEngineService_GetFoTempWorkingTrnByUser(ByVal request As PelnoVik.RS_LimitEngine.GetFoTempWorkingTrnByUserRequest) As PelnoVik.RS_LimitEngine.GetFoTempWorkingTrnByUserResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetFoTempWorkingTrnByUser
            Return MyBase.Channel.GetFoTempWorkingTrnByUser(request)
        End Function
        
        ''' <summary>
        ''' Same table type, selected by user; the string is sent as given, with no trimming or case
        ''' change here.
        ''' </summary>
        Public Function GetFoTempWorkingTrnByUser(ByVal v_sUser As String) As DsProRskMo.FoTempWorkingTrnDataTable
            Dim inValue As PelnoVik.RS_LimitEngine.GetFoTempWorkingTrnByUserRequest = New PelnoVik.RS_LimitEngine.GetFoTempWorkingTrnByUserRequest()
            inValue.v_sUser = v_sUser
            Dim retVal As PelnoVik.RS_LimitEngine.GetFoTempWorkingTrnByUserResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetFoTempWorkingTrnByUser(inValue)
            Return retVal.GetFoTempWorkingTrnByUserResult
        End Function
        
        ''' <summary>
        ''' Contract member for GetFoTempWorkingTrnBySectionID_Fund_Stock, forwarding the request
        ''' message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoTempWorkingTrnBySectionID_Fund_Stock(ByVal request As PelnoVik.RS_LimitEngine.GetFoTempWorkingTrnBySectionID_Fund_StockRequest) As PelnoVik.RS_LimitEngine.GetFoTempWorkingTrnBySectionID_Fund_StockResponse Implements PelnoVik.RS_LimitEngine.ILimitEngineService.GetFoTempWorkingTrnBySectionID_Fund_Stock
            Return MyBase.Channel.GetFoTempWorkingTrnBySectionID_Fund_Stock(request)
        End Function
        
        ''' <summary>
        ''' The narrowest of the FoTempWorkingTrn queries: section ID, fund code and stock code all
        ''' go in one request, and the typed table is returned as the response carries it.
        ''' </summary>
        Public Function GetFoTempWorkingTrnBySectionID_Fund_Stock(ByVal v_sSectionID As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String) As DsProRskMo.FoTempWorkingTrnDataTable
            Dim inValue As PelnoVik.RS_LimitEngine.GetFoTempWorkingTrnBySectionID_Fund_StockRequest = New PelnoVik.RS_LimitEngine.GetFoTempWorkingTrnBySectionID_Fund_StockRequest()
            inValue.v_sSectionID = v_sSectionID
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_LimitEngine.GetFoTempWorkingTrnBySectionID_Fund_StockResponse = CType(Me,PelnoVik.RS_LimitEngine.ILimitEngineService).GetFoTempWorkingTrnBySectionID_Fund_Stock(inValue)
            Return retVal.GetFoTempWorkingTrnBySectionID_Fund_StockResult
        End Function
    End Class
End Namespace
