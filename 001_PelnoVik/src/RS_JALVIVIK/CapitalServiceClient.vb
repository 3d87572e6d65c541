' Exposes a remote capital service to the rest of the program as a WCF client proxy built on
' ClientBase(Of ICapitalService). Each service operation appears twice. A message-style method
' implements the ICapitalService member and hands the request object straight to MyBase.Channel. A
' parameter-style overload fills a new request object, calls the message-style method through a
' cast to ICapitalService, and unpacks the response. ByRef parameters in the parameter-style
' overloads are overwritten with the matching response fields, so they act as in/out values. The
' only state is the channel and endpoint held by ClientBase, fixed by whichever constructor was
' used.
Namespace RS_JALVIVIK
    
    ''' <summary>
    ''' The attributes make the debugger step over this proxy's members instead of into them, so
    ''' inspecting a call needs a breakpoint in the caller or on the service side. Each instance
    ''' owns a communication channel and should be closed, or aborted after a fault, when it is no
    ''' longer needed.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CapitalServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_JALVIVIK.ICapitalService)
        Implements PelnoVik.RS_JALVIVIK.ICapitalService
        
        ''' <summary>
        ''' Uses the single endpoint configured for ICapitalService in the application
        ''' configuration. ClientBase throws if there is no such endpoint or more than one, so in
        ''' that case a name must be given through the next overload.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the endpoint element whose name matches endpointConfigurationName, taking both its
        ''' binding and its address from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviours from the named configuration element but replaces its
        ''' address with remoteAddress, so one configuration entry can point at a different server.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but the address arrives as an EndpointAddress object, which can
        ''' also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Bypasses configuration entirely, so timeouts and message size limits come only from the
        ''' binding object passed in.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message-style form of the transaction call, hidden from IntelliSense by the attribute.
        ''' It is the member that satisfies ICapitalService and passes the request to the channel
        ''' unchanged. The parameter overload below reaches the service through this method, so
        ''' logging or error handling added here covers both forms.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CurrencyTransactionDriver(ByVal request As PelnoVik.RS_JALVIVIK.CurrencyTransactionDriverRequest) As PelnoVik.RS_JALVIVIK.CurrencyTransactionDriverResponse Implements PelnoVik.RS_JALVIVIK.ICapitalService.CurrencyTransactionDriver
            ' The channel comes from the endpoint chosen at construction. A communication failure
            ' or a service fault surfaces here as an exception and propagates to the caller.
            Return MyBase.Channel.CurrencyTransactionDriver(request)
        End Function
        
        ''' <summary>
        ''' Copies all 23 arguments one by one onto request fields of the same names, so adding or
        ''' renaming an argument needs a matching field on CurrencyTransactionDriverRequest.
        ''' Arguments ending in For go out as separate fields beside their unsuffixed counterparts,
        ''' and no value is checked, rounded or converted here.
        ''' </summary>
        Public Function CurrencyTransactionDriver(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String, ByVal v_sFI As String, ByVal v_sBankAccNo As String, ByVal v_dbAmount As Double, ByVal v_sRemarks As String, ByVal v_sTrnCode As String, ByVal v_sCurrencyCodeFor As String, ByVal v_sFIFor As String, ByVal v_sBankAccNoFor As String, ByVal v_dbAmountFor As Double, ByVal v_dbExchangeRate As Double, ByVal v_sTrnCodeFor As String, ByVal v_bAutoSettle As Boolean, ByVal v_bAutoSettleFor As Boolean, ByVal v_iCycle As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtSettleDate As Date, ByVal v_dbWSSettleValueCommodity As Double, ByVal v_dbWSSettleValue As Double, ByVal v_dbWsExchangeRate As Double, ByVal v_dbWsExchangeRateRetailPrice As Double, ByVal v_dbWSProfit As Double) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.CurrencyTransactionDriverRequest = New PelnoVik.RS_JALVIVIK.CurrencyTransactionDriverRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurrencyCode = v_sCurrencyCode
            inValue.v_sFI = v_sFI
            inValue.v_sBankAccNo = v_sBankAccNo
            inValue.v_dbAmount = v_dbAmount
            inValue.v_sRemarks = v_sRemarks
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sCurrencyCodeFor = v_sCurrencyCodeFor
            inValue.v_sFIFor = v_sFIFor
            inValue.v_sBankAccNoFor = v_sBankAccNoFor
            inValue.v_dbAmountFor = v_dbAmountFor
            inValue.v_dbExchangeRate = v_dbExchangeRate
            inValue.v_sTrnCodeFor = v_sTrnCodeFor
            inValue.v_bAutoSettle = v_bAutoSettle
            inValue.v_bAutoSettleFor = v_bAutoSettleFor
            inValue.v_iCycle = v_iCycle
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtSettleDate = v_dtSettleDate
            inValue.v_dbWSSettleValueCommodity = v_dbWSSettleValueCommodity
            inValue.v_dbWSSettleValue = v_dbWSSettleValue
            inValue.v_dbWsExchangeRate = v_dbWsExchangeRate
            inValue.v_dbWsExchangeRateRetailPrice = v_dbWsExchangeRateRetailPrice
            inValue.v_dbWSProfit = v_dbWSProfit
            ' Casting Me to ICapitalService routes the call to the Implements method above rather
            ' than back into this overload. Only the Boolean result field of the response is
            ' returned.
            Dim retVal As PelnoVik.RS_JALVIVIK.CurrencyTransactionDriverResponse = CType(Me,PelnoVik.RS_JALVIVIK.ICapitalService).CurrencyTransactionDriver(inValue)
            Return retVal.CurrencyTransactionDriverResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CapitalInjectionDriver(ByVal request As PelnoVik.RS_JALVIVIK.CapitalInjectionDriverRequest) As PelnoVik.RS_JALVIVIK.CapitalInjectionDriverResponse Implements PelnoVik.RS_JALVIVIK.ICapitalService.CapitalInjectionDriver
            Return MyBase.Channel.CapitalInjectionDriver(request)
        End Function
        
        ''' <summary>
        ''' Sends the table and the counter as in/out values: both go out in the request, and both
        ''' caller variables are replaced by the response fields before the result is returned. For
        ''' example, a caller passing doneNum = 0 sees whatever count the service wrote into the
        ''' response, say 3. If the call throws, neither variable changes, because the assignments
        ''' come after the call.
        ''' </summary>
        Public Function CapitalInjectionDriver(ByRef dtCapital As System.Data.DataTable, ByRef doneNum As Integer) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.CapitalInjectionDriverRequest = New PelnoVik.RS_JALVIVIK.CapitalInjectionDriverRequest()
            inValue.dtCapital = dtCapital
            inValue.doneNum = doneNum
            Dim retVal As PelnoVik.RS_JALVIVIK.CapitalInjectionDriverResponse = CType(Me,PelnoVik.RS_JALVIVIK.ICapitalService).CapitalInjectionDriver(inValue)
            ' The caller's DataTable variable is reassigned to the table carried back in the
            ' response. A reference saved before the call therefore does not reflect changes made
            ' by the service.
            dtCapital = retVal.dtCapital
            doneNum = retVal.doneNum
            Return retVal.CapitalInjectionDriverResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CapitalInjectionToUOT(ByVal request As PelnoVik.RS_JALVIVIK.CapitalInjectionToUOTRequest) As PelnoVik.RS_JALVIVIK.CapitalInjectionToUOTResponse Implements PelnoVik.RS_JALVIVIK.ICapitalService.CapitalInjectionToUOT
            Return MyBase.Channel.CapitalInjectionToUOT(request)
        End Function
        
        ''' <summary>
        ''' Uses the same in/out pattern as CapitalInjectionDriver, but for the
        ''' CapitalInjectionToUOT operation. The request and response types differ, so the two calls
        ''' cannot be swapped by changing only the method name.
        ''' </summary>
        Public Function CapitalInjectionToUOT(ByRef dtCapital As System.Data.DataTable, ByRef doneNum As Integer) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.CapitalInjectionToUOTRequest = New PelnoVik.RS_JALVIVIK.CapitalInjectionToUOTRequest()
            inValue.dtCapital = dtCapital
            inValue.doneNum = doneNum
            Dim retVal As PelnoVik.RS_JALVIVIK.CapitalInjectionToUOTResponse = CType(Me,PelnoVik.RS_JALVIVIK.ICapitalService).CapitalInjectionToUOT(inValue)
            dtCapital = retVal.dtCapital
            doneNum = retVal.doneNum
            Return retVal.CapitalInjectionToUOTResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RSPToUOT(ByVal request As PelnoVik.RS_JALVIVIK.RSPToUOTRequest) As PelnoVik.RS_JALVIVIK.RSPToUOTResponse Implements PelnoVik.RS_JALVIVIK.ICapitalService.RSPToUOT
            Return MyBase.Channel.RSPToUOT(request)
        End Function
        
        ''' <summary>
        ''' Follows the same table-and-counter exchange for the RSPToUOT operation. The service's
        ''' Boolean result is returned only after both ByRef arguments are refreshed.
        ''' </summary>
        Public Function RSPToUOT(ByRef dtCapital As System.Data.DataTable, ByRef doneNum As Integer) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.RSPToUOTRequest = New PelnoVik.RS_JALVIVIK.RSPToUOTRequest()
            inValue.dtCapital = dtCapital
            inValue.doneNum = doneNum
            Dim retVal As PelnoVik.RS_JALVIVIK.RSPToUOTResponse = CType(Me,PelnoVik.RS_JALVIVIK.ICapitalService).RSPToUOT(inValue)
            dtCapital = retVal.dtCapital
            doneNum = retVal.doneNum
            Return retVal.RSPToUOTResult
        End Function
        
        ''' <summary>
        ''' The message form has a prefixed name, so code reaches it only by that name or through an
        ''' ICapitalService reference. The plain name GetCYDATRAWithdrawalByStatus is left for the
        ''' string overload below, and the other prefixed members in this class follow the same
        ''' naming.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_JALVIVIK_ICapitalService_GetCYDATRAWithdrawalByStatus(ByVal request As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByStatusRequest) As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByStatusResponse Implements PelnoVik.RS_JALVIVIK.ICapitalService.GetCYDATRAWithdrawalByStatus
            Return MyBase.Channel.GetCYDATRAWithdrawalByStatus(request)
        End Function
        
        ''' <summary>
        ''' Queries by status alone and returns the typed DsProCshFo table straight from the
        ''' response. No filtering or sorting is added on this side.
        ''' </summary>
        Public Function GetCYDATRAWithdrawalByStatus(ByVal v_sStatus As String) As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
            Dim inValue As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByStatusRequest = New PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByStatusRequest()
            inValue.v_sStatus = v_sStatus
            Dim retVal As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByStatusResponse = CType(Me,PelnoVik.RS_JALVIVIK.ICapitalService).GetCYDATRAWithdrawalByStatus(inValue)
            Return retVal.GetCYDATRAWithdrawalByStatusResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCYDATRAWithdrawalByStatusNNotificationDate(ByVal request As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByStatusNNotificationDateRequest) As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByStatusNNotificationDateResponse Implements PelnoVik.RS_JALVIVIK.ICapitalService.GetCYDATRAWithdrawalByStatusNNotificationDate
            Return MyBase.Channel.GetCYDATRAWithdrawalByStatusNNotificationDate(request)
        End Function
        
        ''' <summary>
        ''' Despite its prefix, v_sNotificationDate is a Date and is forwarded as a Date, including
        ''' any time part it holds.
        ''' </summary>
        Public Function GetCYDATRAWithdrawalByStatusNNotificationDate(ByVal v_sStatus As String, ByVal v_sNotificationDate As Date) As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
            Dim inValue As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByStatusNNotificationDateRequest = New PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByStatusNNotificationDateRequest()
            inValue.v_sStatus = v_sStatus
            inValue.v_sNotificationDate = v_sNotificationDate
            Dim retVal As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByStatusNNotificationDateResponse = CType(Me,PelnoVik.RS_JALVIVIK.ICapitalService).GetCYDATRAWithdrawalByStatusNNotificationDate(inValue)
            Return retVal.GetCYDATRAWithdrawalByStatusNNotificationDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_JALVIVIK_ICapitalService_GetCYDATRAWithdrawalByBatchID(ByVal request As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDRequest) As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDResponse Implements PelnoVik.RS_JALVIVIK.ICapitalService.GetCYDATRAWithdrawalByBatchID
            Return MyBase.Channel.GetCYDATRAWithdrawalByBatchID(request)
        End Function
        
        ''' <summary>
        ''' Looks up withdrawals by batch ID only; the status-qualified and currency-qualified
        ''' variants follow.
        ''' </summary>
        Public Function GetCYDATRAWithdrawalByBatchID(ByVal v_sBatchID As String) As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
            Dim inValue As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDRequest = New PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDRequest()
            inValue.v_sBatchID = v_sBatchID
            Dim retVal As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDResponse = CType(Me,PelnoVik.RS_JALVIVIK.ICapitalService).GetCYDATRAWithdrawalByBatchID(inValue)
            Return retVal.GetCYDATRAWithdrawalByBatchIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCYDATRAWithdrawalByBatchIDNStatus(ByVal request As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDNStatusRequest) As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDNStatusResponse Implements PelnoVik.RS_JALVIVIK.ICapitalService.GetCYDATRAWithdrawalByBatchIDNStatus
            Return MyBase.Channel.GetCYDATRAWithdrawalByBatchIDNStatus(request)
        End Function
        
        ''' <summary>
        ''' Narrows the batch lookup by status, sending both strings unchanged.
        ''' </summary>
        Public Function GetCYDATRAWithdrawalByBatchIDNStatus(ByVal v_sBatchID As String, ByVal v_sStatus As String) As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
            Dim inValue As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDNStatusRequest = New PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDNStatusRequest()
            inValue.v_sBatchID = v_sBatchID
            inValue.v_sStatus = v_sStatus
            Dim retVal As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDNStatusResponse = CType(Me,PelnoVik.RS_JALVIVIK.ICapitalService).GetCYDATRAWithdrawalByBatchIDNStatus(inValue)
            Return retVal.GetCYDATRAWithdrawalByBatchIDNStatusResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_JALVIVIK_ICapitalService_GetCYDATRAWithdrawalByBatchIDToProcess(ByVal request As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDToProcessRequest) As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDToProcessResponse Implements PelnoVik.RS_JALVIVIK.ICapitalService.GetCYDATRAWithdrawalByBatchIDToProcess
            Return MyBase.Channel.GetCYDATRAWithdrawalByBatchIDToProcess(request)
        End Function
        
        ''' <summary>
        ''' Another batch-ID lookup, sent to a separate ToProcess operation. It takes the same
        ''' argument and returns the same table type as the plain batch lookup, so the operation
        ''' name is the only thing that tells them apart here.
        ''' </summary>
        Public Function GetCYDATRAWithdrawalByBatchIDToProcess(ByVal v_sBatchID As String) As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
            Dim inValue As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDToProcessRequest = New PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDToProcessRequest()
            inValue.v_sBatchID = v_sBatchID
            Dim retVal As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDToProcessResponse = CType(Me,PelnoVik.RS_JALVIVIK.ICapitalService).GetCYDATRAWithdrawalByBatchIDToProcess(inValue)
            Return retVal.GetCYDATRAWithdrawalByBatchIDToProcessResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCYDATRAWithdrawalByBatchIDStatusCurrency(ByVal request As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDStatusCurrencyRequest) As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDStatusCurrencyResponse Implements PelnoVik.RS_JALVIVIK.ICapitalService.GetCYDATRAWithdrawalByBatchIDStatusCurrency
            Return MyBase.Channel.GetCYDATRAWithdrawalByBatchIDStatusCurrency(request)
        End Function
        
        ''' <summary>
        ''' Four strings go out as separate request fields. Because v_sCurr and v_pCurr are both
        ''' plain strings, a caller that swaps them compiles without error and sends the wrong
        ''' values.
        ''' </summary>
        Public Function GetCYDATRAWithdrawalByBatchIDStatusCurrency(ByVal v_sBatchID As String, ByVal v_sStatus As String, ByVal v_sCurr As String, ByVal v_pCurr As String) As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
            Dim inValue As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDStatusCurrencyRequest = New PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDStatusCurrencyRequest()
            inValue.v_sBatchID = v_sBatchID
            inValue.v_sStatus = v_sStatus
            inValue.v_sCurr = v_sCurr
            inValue.v_pCurr = v_pCurr
            Dim retVal As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDStatusCurrencyResponse = CType(Me,PelnoVik.RS_JALVIVIK.ICapitalService).GetCYDATRAWithdrawalByBatchIDStatusCurrency(inValue)
            Return retVal.GetCYDATRAWithdrawalByBatchIDStatusCurrencyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UploadCYDATRAWithdrawal(ByVal request As PelnoVik.RS_JALVIVIK.UploadCYDATRAWithdrawalRequest) As PelnoVik.RS_JALVIVIK.UploadCYDATRAWithdrawalResponse Implements PelnoVik.RS_JALVIVIK.ICapitalService.UploadCYDATRAWithdrawal
            Return MyBase.Channel.UploadCYDATRAWithdrawal(request)
        End Function
        
        ''' <summary>
        ''' Uploads with the same in/out exchange as the injection calls: the returned table and
        ''' doneNum replace the caller's values. The Boolean result comes from
        ''' UploadCYDATRAWithdrawalResult.
        ''' </summary>
        Public Function UploadCYDATRAWithdrawal(ByRef dtCapital As System.Data.DataTable, ByRef doneNum As Integer) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.UploadCYDATRAWithdrawalRequest = New PelnoVik.RS_JALVIVIK.UploadCYDATRAWithdrawalRequest()
            inValue.dtCapital = dtCapital
            inValue.doneNum = doneNum
            Dim retVal As PelnoVik.RS_JALVIVIK.UploadCYDATRAWithdrawalResponse = CType(Me,PelnoVik.RS_JALVIVIK.ICapitalService).UploadCYDATRAWithdrawal(inValue)
            dtCapital = retVal.dtCapital
            doneNum = retVal.doneNum
            Return retVal.UploadCYDATRAWithdrawalResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_JALVIVIK_ICapitalService_DeleteCYDATRAWithdrawal(ByVal request As PelnoVik.RS_JALVIVIK.DeleteCYDATRAWithdrawalRequest) As PelnoVik.RS_JALVIVIK.DeleteCYDATRAWithdrawalResponse Implements PelnoVik.RS_JALVIVIK.ICapitalService.DeleteCYDATRAWithdrawal
            Return MyBase.Channel.DeleteCYDATRAWithdrawal(request)
        End Function
        
        ''' <summary>
        ''' Removes the record identified by a temporary transaction ID and passes back only the
        ''' service's Boolean outcome.
        ''' </summary>
        Public Function DeleteCYDATRAWithdrawal(ByVal v_sTempTrnID As String) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.DeleteCYDATRAWithdrawalRequest = New PelnoVik.RS_JALVIVIK.DeleteCYDATRAWithdrawalRequest()
            inValue.v_sTempTrnID = v_sTempTrnID
            Dim retVal As PelnoVik.RS_JALVIVIK.DeleteCYDATRAWithdrawalResponse = CType(Me,PelnoVik.RS_JALVIVIK.ICapitalService).DeleteCYDATRAWithdrawal(inValue)
            Return retVal.DeleteCYDATRAWithdrawalResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenWithdrawalFigure(ByVal request As PelnoVik.RS_JALVIVIK.GenWithdrawalFigureRequest) As PelnoVik.RS_JALVIVIK.GenWithdrawalFigureResponse Implements PelnoVik.RS_JALVIVIK.ICapitalService.GenWithdrawalFigure
            Return MyBase.Channel.GenWithdrawalFigure(request)
        End Function
        
        ''' <summary>
        ''' Unlike the upload calls, this is a Sub with ByVal arguments, and the response from the
        ''' interface call is discarded. Nothing the service sends back reaches the caller, and only
        ''' an exception signals failure.
        ''' </summary>
        Public Sub GenWithdrawalFigure(ByVal dtCapital As System.Data.DataTable, ByVal v_sBatchNum As String)
            Dim inValue As PelnoVik.RS_JALVIVIK.GenWithdrawalFigureRequest = New PelnoVik.RS_JALVIVIK.GenWithdrawalFigureRequest()
            inValue.dtCapital = dtCapital
            inValue.v_sBatchNum = v_sBatchNum
            CType(Me,PelnoVik.RS_JALVIVIK.ICapitalService).GenWithdrawalFigure(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UploadCYDATRAWithdrawalFinal(ByVal request As PelnoVik.RS_JALVIVIK.UploadCYDATRAWithdrawalFinalRequest) As PelnoVik.RS_JALVIVIK.UploadCYDATRAWithdrawalFinalResponse Implements PelnoVik.RS_JALVIVIK.ICapitalService.UploadCYDATRAWithdrawalFinal
            Return MyBase.Channel.UploadCYDATRAWithdrawalFinal(request)
        End Function
        
        ''' <summary>
        ''' Only dtCapital is ByRef and refreshed from the response. The three rates are Doubles
        ''' despite their prefix and go out as given, beside the benefit fund and counterparty
        ''' strings. Unlike the other upload call, there is no doneNum here.
        ''' </summary>
        Public Function UploadCYDATRAWithdrawalFinal(ByRef dtCapital As System.Data.DataTable, ByVal v_sCYDATRARate As Double, ByVal v_sTreasuryRate As Double, ByVal v_sClientRate As Double, ByVal v_sBenefitFund As String, ByVal v_sCounterParty As String) As Boolean
            Dim inValue As PelnoVik.RS_JALVIVIK.UploadCYDATRAWithdrawalFinalRequest = New PelnoVik.RS_JALVIVIK.UploadCYDATRAWithdrawalFinalRequest()
            inValue.dtCapital = dtCapital
            inValue.v_sCYDATRARate = v_sCYDATRARate
            inValue.v_sTreasuryRate = v_sTreasuryRate
            inValue.v_sClientRate = v_sClientRate
            inValue.v_sBenefitFund = v_sBenefitFund
            inValue.v_sCounterParty = v_sCounterParty
            Dim retVal As PelnoVik.RS_JALVIVIK.UploadCYDATRAWithdrawalFinalResponse = CType(Me,PelnoVik.RS_JALVIVIK.ICapitalService).UploadCYDATRAWithdrawalFinal(inValue)
            dtCapital = retVal.dtCapital
            Return retVal.UploadCYDATRAWithdrawalFinalResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CYDATRAWithdrawalBatchConfirmation(ByVal request As PelnoVik.RS_JALVIVIK.CYDATRAWithdrawalBatchConfirmationRequest) As PelnoVik.RS_JALVIVIK.CYDATRAWithdrawalBatchConfirmationResponse Implements PelnoVik.RS_JALVIVIK.ICapitalService.CYDATRAWithdrawalBatchConfirmation
            Return MyBase.Channel.CYDATRAWithdrawalBatchConfirmation(request)
        End Function
        
        ''' <summary>
        ''' Returns nothing but refreshes both ByRef arguments, so the caller reads the outcome from
        ''' dtCapital and v_sBatchID after the call. v_sBatchID then holds whatever batch ID the
        ''' response carries, even if it differs from the one sent.
        ''' </summary>
        Public Sub CYDATRAWithdrawalBatchConfirmation(ByRef dtCapital As System.Data.DataTable, ByRef v_sBatchID As String)
            Dim inValue As PelnoVik.RS_JALVIVIK.CYDATRAWithdrawalBatchConfirmationRequest = New PelnoVik.RS_JALVIVIK.CYDATRAWithdrawalBatchConfirmationRequest()
            inValue.dtCapital = dtCapital
            inValue.v_sBatchID = v_sBatchID
            Dim retVal As PelnoVik.RS_JALVIVIK.CYDATRAWithdrawalBatchConfirmationResponse = CType(Me,PelnoVik.RS_JALVIVIK.ICapitalService).CYDATRAWithdrawalBatchConfirmation(inValue)
            dtCapital = retVal.dtCapital
            v_sBatchID = retVal.v_sBatchID
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_JALVIVIK_ICapitalService_UpdateReportDate(ByVal request As PelnoVik.RS_JALVIVIK.UpdateReportDateRequest) As PelnoVik.RS_JALVIVIK.UpdateReportDateResponse Implements PelnoVik.RS_JALVIVIK.ICapitalService.UpdateReportDate
            Return MyBase.Channel.UpdateReportDate(request)
        End Function
        
        ''' <summary>
        ''' Sends the table and ignores the response, so the caller's table is not updated with
        ''' anything the service returns.
        ''' </summary>
        Public Sub UpdateReportDate(ByVal dtCapital As System.Data.DataTable)
            Dim inValue As PelnoVik.RS_JALVIVIK.UpdateReportDateRequest = New PelnoVik.RS_JALVIVIK.UpdateReportDateRequest()
            inValue.dtCapital = dtCapital
            CType(Me,PelnoVik.RS_JALVIVIK.ICapitalService).UpdateReportDate(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WithdrawalApproveReject(ByVal request As PelnoVik.RS_JALVIVIK.WithdrawalApproveRejectRequest) As PelnoVik.RS_JALVIVIK.WithdrawalApproveRejectResponse Implements PelnoVik.RS_JALVIVIK.ICapitalService.WithdrawalApproveReject
            Return MyBase.Channel.WithdrawalApproveReject(request)
        End Function
        
        ''' <summary>
        ''' Sends the table with a status string and discards the response, in the same style as
        ''' UpdateReportDate.
        ''' </summary>
        Public Sub WithdrawalApproveReject(ByVal dtCapital As System.Data.DataTable, ByVal v_sStatus As String)
            Dim inValue As PelnoVik.RS_JALVIVIK.WithdrawalApproveRejectRequest = New PelnoVik.RS_JALVIVIK.WithdrawalApproveRejectRequest()
            inValue.dtCapital = dtCapital
            inValue.v_sStatus = v_sStatus
            CType(Me,PelnoVik.RS_JALVIVIK.ICapitalService).WithdrawalApproveReject(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WithdrawalRequestApproveReject(ByVal request As PelnoVik.RS_JALVIVIK.WithdrawalRequestApproveRejectRequest) As PelnoVik.RS_JALVIVIK.WithdrawalRequestApproveRejectResponse Implements PelnoVik.RS_JALVIVIK.ICapitalService.WithdrawalRequestApproveReject
            Return MyBase.Channel.WithdrawalRequestApproveReject(request)
        End Function
        
        ''' <summary>
        ''' Has the same shape as WithdrawalApproveReject but maps to the
        ''' WithdrawalRequestApproveReject operation. Picking the wrong one sends the rows to a
        ''' different service method with no compile-time warning.
        ''' </summary>
        Public Sub WithdrawalRequestApproveReject(ByVal dtCapital As System.Data.DataTable, ByVal v_sStatus As String)
            Dim inValue As PelnoVik.RS_JALVIVIK.WithdrawalRequestApproveRejectRequest = New PelnoVik.RS_JALVIVIK.WithdrawalRequestApproveRejectRequest()
            inValue.dtCapital = dtCapital
            inValue.v_sStatus = v_sStatus
            CType(Me,PelnoVik.RS_JALVIVIK.ICapitalService).WithdrawalRequestApproveReject(inValue)
        End Sub
    End Class
End Namespace
