' Wraps a remote capital service so callers can invoke each of its operations as an ordinary
' method call. Every operation appears twice: a hidden method that takes a request message object
' and forwards it unchanged over the channel that ClientBase manages, and a public overload that
' builds that request from plain arguments, sends it through the interface, and unpacks the
' response. ByRef arguments are sent to the service and then overwritten with the matching
' response fields. Sub overloads throw their response away. None of the wrappers catch exceptions,
' so channel failures and service faults reach the caller.
Option Strict On
Option Explicit On


Namespace RS_CapitalService
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these wrappers. The generic argument of
    ''' ClientBase fixes the contract whose Channel carries every call below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CapitalServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CapitalService.ICapitalService)
        Implements PelnoVik.RS_CapitalService.ICapitalService
        
        ''' <summary>
        ''' With no arguments, ClientBase takes the client endpoint for this contract from
        ''' application configuration, so that configuration must contain a single usable endpoint
        ''' for it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configured client endpoint by its name, which matters when configuration
        ''' holds more than one endpoint for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and settings of the named configured endpoint but sends calls to the
        ''' address given as a string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but the caller supplies a ready-made EndpointAddress, which can
        ''' also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely from code: no configuration entry is read, so the binding and
        ''' address must be complete.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface implementation for this operation. It is the only place the request actually
        ''' leaves the process; the public overload below reaches it through the interface.
        ''' EditorBrowsable Advanced hides it from default IntelliSense listings so callers see the
        ''' flat overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CurrencyTransactionDriver(ByVal request As PelnoVik.RS_CapitalService.CurrencyTransactionDriverRequest) As PelnoVik.RS_CapitalService.CurrencyTransactionDriverResponse Implements PelnoVik.RS_CapitalService.ICapitalService.CurrencyTransactionDriver
            Return MyBase.Channel.CurrencyTransactionDriver(request)
        End Function
        
        ''' <summary>
        ''' Takes 23 positional arguments, and many share a type (String, Double, Boolean, Date), so
        ''' swapping two of the same type still compiles and sends the values under the wrong
        ''' fields.
        ''' </summary>
        Public Function CurrencyTransactionDriver(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String, ByVal v_sFI As String, ByVal v_sBankAccNo As String, ByVal v_dbAmount As Double, ByVal v_sRemarks As String, ByVal v_sTrnCode As String, ByVal v_sCurrencyCodeFor As String, ByVal v_sFIFor As String, ByVal v_sBankAccNoFor As String, ByVal v_dbAmountFor As Double, ByVal v_dbExchangeRate As Double, ByVal v_sTrnCodeFor As String, ByVal v_bAutoSettle As Boolean, ByVal v_bAutoSettleFor As Boolean, ByVal v_iCycle As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtSettleDate As Date, ByVal v_dbWSSettleValueCommodity As Double, ByVal v_dbWSSettleValue As Double, ByVal v_dbWsExchangeRate As Double, ByVal v_dbWsExchangeRateRetailPrice As Double, ByVal v_dbWSProfit As Double) As Boolean
            ' Each argument is copied into the field of the same name, so a new parameter needs
            ' both a matching request field and its own assignment here.
            Dim inValue As PelnoVik.RS_CapitalService.CurrencyTransactionDriverRequest = New PelnoVik.RS_CapitalService.CurrencyTransactionDriverRequest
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
            ' Casting Me to the interface dispatches to the implementation above rather than back
            ' into this overload, which differs only in its parameters.
            Dim retVal As PelnoVik.RS_CapitalService.CurrencyTransactionDriverResponse = CType(Me,PelnoVik.RS_CapitalService.ICapitalService).CurrencyTransactionDriver(inValue)
            ' Only the Boolean result is handed back; any other content of the response is
            ' dropped.
            Return retVal.CurrencyTransactionDriverResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CapitalInjectionDriver(ByVal request As PelnoVik.RS_CapitalService.CapitalInjectionDriverRequest) As PelnoVik.RS_CapitalService.CapitalInjectionDriverResponse Implements PelnoVik.RS_CapitalService.ICapitalService.CapitalInjectionDriver
            Return MyBase.Channel.CapitalInjectionDriver(request)
        End Function
        
        ''' <summary>
        ''' dtCapital and doneNum are ByRef because the service returns both. The caller's variables
        ''' are replaced with the response's values, not merged with them.
        ''' </summary>
        Public Function CapitalInjectionDriver(ByRef dtCapital As System.Data.DataTable, ByRef doneNum As Integer) As Boolean
            Dim inValue As PelnoVik.RS_CapitalService.CapitalInjectionDriverRequest = New PelnoVik.RS_CapitalService.CapitalInjectionDriverRequest
            inValue.dtCapital = dtCapital
            inValue.doneNum = doneNum
            ' If the call throws, the two assignments below never run, so the caller's table and
            ' count stay as they were before the call.
            Dim retVal As PelnoVik.RS_CapitalService.CapitalInjectionDriverResponse = CType(Me,PelnoVik.RS_CapitalService.ICapitalService).CapitalInjectionDriver(inValue)
            dtCapital = retVal.dtCapital
            ' Example: a caller passes doneNum = 0 and the response carries 5, so the caller's
            ' variable reads 5 afterwards and the function returns the response's Boolean.
            doneNum = retVal.doneNum
            Return retVal.CapitalInjectionDriverResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CapitalInjectionToUOT(ByVal request As PelnoVik.RS_CapitalService.CapitalInjectionToUOTRequest) As PelnoVik.RS_CapitalService.CapitalInjectionToUOTResponse Implements PelnoVik.RS_CapitalService.ICapitalService.CapitalInjectionToUOT
            Return MyBase.Channel.CapitalInjectionToUOT(request)
        End Function
        
        ''' <summary>
        ''' Same ByRef exchange as CapitalInjectionDriver, sent as a different operation: the table
        ''' and count go out and are replaced by what the response returns.
        ''' </summary>
        Public Function CapitalInjectionToUOT(ByRef dtCapital As System.Data.DataTable, ByRef doneNum As Integer) As Boolean
            Dim inValue As PelnoVik.RS_CapitalService.CapitalInjectionToUOTRequest = New PelnoVik.RS_CapitalService.CapitalInjectionToUOTRequest
            inValue.dtCapital = dtCapital
            inValue.doneNum = doneNum
            Dim retVal As PelnoVik.RS_CapitalService.CapitalInjectionToUOTResponse = CType(Me,PelnoVik.RS_CapitalService.ICapitalService).CapitalInjectionToUOT(inValue)
            dtCapital = retVal.dtCapital
            doneNum = retVal.doneNum
            Return retVal.CapitalInjectionToUOTResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RSPToUOT(ByVal request As PelnoVik.RS_CapitalService.RSPToUOTRequest) As PelnoVik.RS_CapitalService.RSPToUOTResponse Implements PelnoVik.RS_CapitalService.ICapitalService.RSPToUOT
            Return MyBase.Channel.RSPToUOT(request)
        End Function
        
        ''' <summary>
        ''' Same request shape and ByRef round trip as the two methods above, under its own
        ''' operation name.
        ''' </summary>
        Public Function RSPToUOT(ByRef dtCapital As System.Data.DataTable, ByRef doneNum As Integer) As Boolean
            Dim inValue As PelnoVik.RS_CapitalService.RSPToUOTRequest = New PelnoVik.RS_CapitalService.RSPToUOTRequest
            inValue.dtCapital = dtCapital
            inValue.doneNum = doneNum
            Dim retVal As PelnoVik.RS_CapitalService.RSPToUOTResponse = CType(Me,PelnoVik.RS_CapitalService.ICapitalService).RSPToUOT(inValue)
            dtCapital = retVal.dtCapital
            doneNum = retVal.doneNum
            Return retVal.RSPToUOTResult
        End Function
        
        ''' <summary>
        ''' Its class-level name differs from the interface member it implements. That does not
        ''' matter, because the overload below calls it through the interface cast, which resolves
        ''' by the Implements clause.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CapitalService_ICapitalService_GetCYDATRAWithdrawalByStatus(ByVal request As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByStatusRequest) As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByStatusResponse Implements PelnoVik.RS_CapitalService.ICapitalService.GetCYDATRAWithdrawalByStatus
            Return MyBase.Channel.GetCYDATRAWithdrawalByStatus(request)
        End Function
        
        ''' <summary>
        ''' The service returns the typed withdrawal table, and it is passed to the caller as
        ''' received. The status string is sent as given, with no checks on this side.
        ''' </summary>
        Public Function GetCYDATRAWithdrawalByStatus(ByVal v_sStatus As String) As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
            Dim inValue As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByStatusRequest = New PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByStatusRequest
            inValue.v_sStatus = v_sStatus
            Dim retVal As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByStatusResponse = CType(Me,PelnoVik.RS_CapitalService.ICapitalService).GetCYDATRAWithdrawalByStatus(inValue)
            Return retVal.GetCYDATRAWithdrawalByStatusResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCYDATRAWithdrawalByStatusNNotificationDate(ByVal request As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByStatusNNotificationDateRequest) As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByStatusNNotificationDateResponse Implements PelnoVik.RS_CapitalService.ICapitalService.GetCYDATRAWithdrawalByStatusNNotificationDate
            Return MyBase.Channel.GetCYDATRAWithdrawalByStatusNNotificationDate(request)
        End Function
        
        ''' <summary>
        ''' Filters by status and a Date. The Date is sent as a Date value, so no string formatting
        ''' happens on this side.
        ''' </summary>
        Public Function GetCYDATRAWithdrawalByStatusNNotificationDate(ByVal v_sStatus As String, ByVal v_sNotificationDate As Date) As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
            Dim inValue As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByStatusNNotificationDateRequest = New PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByStatusNNotificationDateRequest
            inValue.v_sStatus = v_sStatus
            inValue.v_sNotificationDate = v_sNotificationDate
            Dim retVal As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByStatusNNotificationDateResponse = CType(Me,PelnoVik.RS_CapitalService.ICapitalService).GetCYDATRAWithdrawalByStatusNNotificationDate(inValue)
            Return retVal.GetCYDATRAWithdrawalByStatusNNotificationDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CapitalService_ICapitalService_GetCYDATRAWithdrawalByBatchID(ByVal request As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDRequest) As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDResponse Implements PelnoVik.RS_CapitalService.ICapitalService.GetCYDATRAWithdrawalByBatchID
            Return MyBase.Channel.GetCYDATRAWithdrawalByBatchID(request)
        End Function
        
        ''' <summary>
        ''' Same typed-table result as the status lookups, keyed by batch ID only.
        ''' </summary>
        Public Function GetCYDATRAWithdrawalByBatchID(ByVal v_sBatchID As String) As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
            Dim inValue As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDRequest = New PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDRequest
            inValue.v_sBatchID = v_sBatchID
            Dim retVal As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDResponse = CType(Me,PelnoVik.RS_CapitalService.ICapitalService).GetCYDATRAWithdrawalByBatchID(inValue)
            Return retVal.GetCYDATRAWithdrawalByBatchIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCYDATRAWithdrawalByBatchIDNStatus(ByVal request As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDNStatusRequest) As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDNStatusResponse Implements PelnoVik.RS_CapitalService.ICapitalService.GetCYDATRAWithdrawalByBatchIDNStatus
            Return MyBase.Channel.GetCYDATRAWithdrawalByBatchIDNStatus(request)
        End Function
        
        ''' <summary>
        ''' Sends both batch ID and status in one request, so the service filters on both together
        ''' rather than the caller filtering afterwards.
        ''' </summary>
        Public Function GetCYDATRAWithdrawalByBatchIDNStatus(ByVal v_sBatchID As String, ByVal v_sStatus As String) As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
            Dim inValue As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDNStatusRequest = New PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDNStatusRequest
            inValue.v_sBatchID = v_sBatchID
            inValue.v_sStatus = v_sStatus
            Dim retVal As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDNStatusResponse = CType(Me,PelnoVik.RS_CapitalService.ICapitalService).GetCYDATRAWithdrawalByBatchIDNStatus(inValue)
            Return retVal.GetCYDATRAWithdrawalByBatchIDNStatusResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CapitalService_ICapitalService_GetCYDATRAWithdrawalByBatchIDToProcess(ByVal request As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDToProcessRequest) As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDToProcessResponse Implements PelnoVik.RS_CapitalService.ICapitalService.GetCYDATRAWithdrawalByBatchIDToProcess
            Return MyBase.Channel.GetCYDATRAWithdrawalByBatchIDToProcess(request)
        End Function
        
        ''' <summary>
        ''' Takes only a batch ID. The rows come back in the same typed table used by the other
        ''' withdrawal lookups.
        ''' </summary>
        Public Function GetCYDATRAWithdrawalByBatchIDToProcess(ByVal v_sBatchID As String) As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
            Dim inValue As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDToProcessRequest = New PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDToProcessRequest
            inValue.v_sBatchID = v_sBatchID
            Dim retVal As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDToProcessResponse = CType(Me,PelnoVik.RS_CapitalService.ICapitalService).GetCYDATRAWithdrawalByBatchIDToProcess(inValue)
            Return retVal.GetCYDATRAWithdrawalByBatchIDToProcessResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCYDATRAWithdrawalByBatchIDStatusCurrency(ByVal request As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDStatusCurrencyRequest) As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDStatusCurrencyResponse Implements PelnoVik.RS_CapitalService.ICapitalService.GetCYDATRAWithdrawalByBatchIDStatusCurrency
            Return MyBase.Channel.GetCYDATRAWithdrawalByBatchIDStatusCurrency(request)
        End Function
        
        ''' <summary>
        ''' Sends four strings. v_sCurr and v_pCurr are separate request fields, so their order in
        ''' the call decides which field each value lands in.
        ''' </summary>
        Public Function GetCYDATRAWithdrawalByBatchIDStatusCurrency(ByVal v_sBatchID As String, ByVal v_sStatus As String, ByVal v_sCurr As String, ByVal v_pCurr As String) As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
            Dim inValue As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDStatusCurrencyRequest = New PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDStatusCurrencyRequest
            inValue.v_sBatchID = v_sBatchID
            inValue.v_sStatus = v_sStatus
            inValue.v_sCurr = v_sCurr
            inValue.v_pCurr = v_pCurr
            Dim retVal As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDStatusCurrencyResponse = CType(Me,PelnoVik.RS_CapitalService.ICapitalService).GetCYDATRAWithdrawalByBatchIDStatusCurrency(inValue)
            Return retVal.GetCYDATRAWithdrawalByBatchIDStatusCurrencyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UploadCYDATRAWithdrawal(ByVal request As PelnoVik.RS_CapitalService.UploadCYDATRAWithdrawalRequest) As PelnoVik.RS_CapitalService.UploadCYDATRAWithdrawalResponse Implements PelnoVik.RS_CapitalService.ICapitalService.UploadCYDATRAWithdrawal
            Return MyBase.Channel.UploadCYDATRAWithdrawal(request)
        End Function
        
        ''' <summary>
        ''' Follows the ByRef table-and-count exchange: the uploaded table and doneNum are replaced
        ''' by the response's values when the call returns.
        ''' </summary>
        Public Function UploadCYDATRAWithdrawal(ByRef dtCapital As System.Data.DataTable, ByRef doneNum As Integer) As Boolean
            Dim inValue As PelnoVik.RS_CapitalService.UploadCYDATRAWithdrawalRequest = New PelnoVik.RS_CapitalService.UploadCYDATRAWithdrawalRequest
            inValue.dtCapital = dtCapital
            inValue.doneNum = doneNum
            Dim retVal As PelnoVik.RS_CapitalService.UploadCYDATRAWithdrawalResponse = CType(Me,PelnoVik.RS_CapitalService.ICapitalService).UploadCYDATRAWithdrawal(inValue)
            dtCapital = retVal.dtCapital
            doneNum = retVal.doneNum
            Return retVal.UploadCYDATRAWithdrawalResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CapitalService_ICapitalService_DeleteCYDATRAWithdrawal(ByVal request As PelnoVik.RS_CapitalService.DeleteCYDATRAWithdrawalRequest) As PelnoVik.RS_CapitalService.DeleteCYDATRAWithdrawalResponse Implements PelnoVik.RS_CapitalService.ICapitalService.DeleteCYDATRAWithdrawal
            Return MyBase.Channel.DeleteCYDATRAWithdrawal(request)
        End Function
        
        ''' <summary>
        ''' Sends a single ID and returns only the service's Boolean result. No row data comes back.
        ''' </summary>
        Public Function DeleteCYDATRAWithdrawal(ByVal v_sTempTrnID As String) As Boolean
            Dim inValue As PelnoVik.RS_CapitalService.DeleteCYDATRAWithdrawalRequest = New PelnoVik.RS_CapitalService.DeleteCYDATRAWithdrawalRequest
            inValue.v_sTempTrnID = v_sTempTrnID
            Dim retVal As PelnoVik.RS_CapitalService.DeleteCYDATRAWithdrawalResponse = CType(Me,PelnoVik.RS_CapitalService.ICapitalService).DeleteCYDATRAWithdrawal(inValue)
            Return retVal.DeleteCYDATRAWithdrawalResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GenWithdrawalFigure(ByVal request As PelnoVik.RS_CapitalService.GenWithdrawalFigureRequest) As PelnoVik.RS_CapitalService.GenWithdrawalFigureResponse Implements PelnoVik.RS_CapitalService.ICapitalService.GenWithdrawalFigure
            Return MyBase.Channel.GenWithdrawalFigure(request)
        End Function
        
        ''' <summary>
        ''' A Sub: the response object is discarded, and dtCapital is ByVal, so nothing the service
        ''' returns reaches the caller. Use a ByRef variant if results are needed.
        ''' </summary>
        Public Sub GenWithdrawalFigure(ByVal dtCapital As System.Data.DataTable, ByVal v_sBatchNum As String)
            Dim inValue As PelnoVik.RS_CapitalService.GenWithdrawalFigureRequest = New PelnoVik.RS_CapitalService.GenWithdrawalFigureRequest
            inValue.dtCapital = dtCapital
            inValue.v_sBatchNum = v_sBatchNum
            CType(Me,PelnoVik.RS_CapitalService.ICapitalService).GenWithdrawalFigure(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UploadCYDATRAWithdrawalFinal(ByVal request As PelnoVik.RS_CapitalService.UploadCYDATRAWithdrawalFinalRequest) As PelnoVik.RS_CapitalService.UploadCYDATRAWithdrawalFinalResponse Implements PelnoVik.RS_CapitalService.ICapitalService.UploadCYDATRAWithdrawalFinal
            Return MyBase.Channel.UploadCYDATRAWithdrawalFinal(request)
        End Function
        
        ''' <summary>
        ''' Only dtCapital is ByRef and returned. The three rate values are Doubles, and the benefit
        ''' fund and counterparty strings are sent one way only.
        ''' </summary>
        Public Function UploadCYDATRAWithdrawalFinal(ByRef dtCapital As System.Data.DataTable, ByVal v_sCYDATRARate As Double, ByVal v_sTreasuryRate As Double, ByVal v_sClientRate As Double, ByVal v_sBenefitFund As String, ByVal v_sCounterParty As String) As Boolean
            Dim inValue As PelnoVik.RS_CapitalService.UploadCYDATRAWithdrawalFinalRequest = New PelnoVik.RS_CapitalService.UploadCYDATRAWithdrawalFinalRequest
            inValue.dtCapital = dtCapital
            inValue.v_sCYDATRARate = v_sCYDATRARate
            inValue.v_sTreasuryRate = v_sTreasuryRate
            inValue.v_sClientRate = v_sClientRate
            inValue.v_sBenefitFund = v_sBenefitFund
            inValue.v_sCounterParty = v_sCounterParty
            Dim retVal As PelnoVik.RS_CapitalService.UploadCYDATRAWithdrawalFinalResponse = CType(Me,PelnoVik.RS_CapitalService.ICapitalService).UploadCYDATRAWithdrawalFinal(inValue)
            ' The caller's table variable is replaced by the response's table. No count is
            ' exchanged here, unlike the other upload.
            dtCapital = retVal.dtCapital
            Return retVal.UploadCYDATRAWithdrawalFinalResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CYDATRAWithdrawalBatchConfirmation(ByVal request As PelnoVik.RS_CapitalService.CYDATRAWithdrawalBatchConfirmationRequest) As PelnoVik.RS_CapitalService.CYDATRAWithdrawalBatchConfirmationResponse Implements PelnoVik.RS_CapitalService.ICapitalService.CYDATRAWithdrawalBatchConfirmation
            Return MyBase.Channel.CYDATRAWithdrawalBatchConfirmation(request)
        End Function
        
        ''' <summary>
        ''' Declared as a Sub, yet both arguments are ByRef, so results arrive through them. Pass
        ''' variables, not literals, to read the batch ID afterwards.
        ''' </summary>
        Public Sub CYDATRAWithdrawalBatchConfirmation(ByRef dtCapital As System.Data.DataTable, ByRef v_sBatchID As String)
            Dim inValue As PelnoVik.RS_CapitalService.CYDATRAWithdrawalBatchConfirmationRequest = New PelnoVik.RS_CapitalService.CYDATRAWithdrawalBatchConfirmationRequest
            inValue.dtCapital = dtCapital
            inValue.v_sBatchID = v_sBatchID
            Dim retVal As PelnoVik.RS_CapitalService.CYDATRAWithdrawalBatchConfirmationResponse = CType(Me,PelnoVik.RS_CapitalService.ICapitalService).CYDATRAWithdrawalBatchConfirmation(inValue)
            dtCapital = retVal.dtCapital
            ' After the call the caller's batch ID is whatever the response carries. Code that
            ' keeps the old ID must copy it first.
            v_sBatchID = retVal.v_sBatchID
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CapitalService_ICapitalService_UpdateReportDate(ByVal request As PelnoVik.RS_CapitalService.UpdateReportDateRequest) As PelnoVik.RS_CapitalService.UpdateReportDateResponse Implements PelnoVik.RS_CapitalService.ICapitalService.UpdateReportDate
            Return MyBase.Channel.UpdateReportDate(request)
        End Function
        
        ''' <summary>
        ''' One-way in effect: the table is sent, and the response is dropped without being read.
        ''' </summary>
        Public Sub UpdateReportDate(ByVal dtCapital As System.Data.DataTable)
            Dim inValue As PelnoVik.RS_CapitalService.UpdateReportDateRequest = New PelnoVik.RS_CapitalService.UpdateReportDateRequest
            inValue.dtCapital = dtCapital
            CType(Me,PelnoVik.RS_CapitalService.ICapitalService).UpdateReportDate(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function WithdrawalApproveReject(ByVal request As PelnoVik.RS_CapitalService.WithdrawalApproveRejectRequest) As PelnoVik.RS_CapitalService.WithdrawalApproveRejectResponse Implements PelnoVik.RS_CapitalService.ICapitalService.WithdrawalApproveReject
            Return MyBase.Channel.WithdrawalApproveReject(request)
        End Function
        
        ''' <summary>
        ''' Sends the table with a single status string for all of it. The response is ignored, so
        ''' failure is seen only as an exception.
        ''' </summary>
        Public Sub WithdrawalApproveReject(ByVal dtCapital As System.Data.DataTable, ByVal v_sStatus As String)
            Dim inValue As PelnoVik.RS_CapitalService.WithdrawalApproveRejectRequest = New PelnoVik.RS_CapitalService.WithdrawalApproveRejectRequest
            inValue.dtCapital = dtCapital
            inValue.v_sStatus = v_sStatus
            CType(Me,PelnoVik.RS_CapitalService.ICapitalService).WithdrawalApproveReject(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function WithdrawalRequestApproveReject(ByVal request As PelnoVik.RS_CapitalService.WithdrawalRequestApproveRejectRequest) As PelnoVik.RS_CapitalService.WithdrawalRequestApproveRejectResponse Implements PelnoVik.RS_CapitalService.ICapitalService.WithdrawalRequestApproveReject
            Return MyBase.Channel.WithdrawalRequestApproveReject(request)
        End Function
        
        ''' <summary>
        ''' Same shape as WithdrawalApproveReject but a separate service operation, so each call
        ''' goes to a different operation.
        ''' </summary>
        Public Sub WithdrawalRequestApproveReject(ByVal dtCapital As System.Data.DataTable, ByVal v_sStatus As String)
            Dim inValue As PelnoVik.RS_CapitalService.WithdrawalRequestApproveRejectRequest = New PelnoVik.RS_CapitalService.WithdrawalRequestApproveRejectRequest
            inValue.dtCapital = dtCapital
            inValue.v_sStatus = v_sStatus
            CType(Me,PelnoVik.RS_CapitalService.ICapitalService).WithdrawalRequestApproveReject(inValue)
        End Sub
    End Class
End Namespace
