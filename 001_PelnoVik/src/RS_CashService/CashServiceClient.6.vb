' Client-side proxy members for a WCF cash service contract, covering uplift processing, quick
' cash adjustment, a cash-flow transaction lookup and the event-based start of a propose-deal
' call. Each operation is offered at two levels. Message-level members take and return request and
' response objects and forward straight to MyBase.Channel. Flat overloads copy plain parameters
' into a new request, call back through the interface member and unpack the response. The
' event-based Async members pack their arguments into an Object array and pass it to
' ClientBase.InvokeAsync with three cached delegates: the OnBegin helper unpacks the array by
' position, the OnEnd helper repacks the response into a results array, and the Completed helper
' raises the public event, so array positions must stay aligned across those members for each
' operation.
Option Strict On
Option Explicit On

Imports System.ServiceModel


Namespace RS_CashService
    
    Partial Public Class CashServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService)
        Implements PelnoVik.RS_CashService.ICashService
        
        ''' <summary>
        ''' Starts the propose-deal call without blocking the caller. The three delegate fields are
        ''' created on first use and then reused by every later call on this client instance, so
        ''' these checks only avoid rebuilding them. The data table is the single element of the
        ''' argument array, so the begin delegate must read it from index 0. userState passes
        ''' through unchanged to the completed event's arguments, which lets a caller tell
        ''' overlapping calls apart.
        ''' </summary>
        Public Overloads Sub ExecuteProposeDealAsync(ByVal r_DTProposeTrn As RS_CapitalService.DsProCshFo.FoCshProposeTrnDataTable, ByVal userState As Object)
            If (Me.onBeginExecuteProposeDealDelegate Is Nothing) Then
                Me.onBeginExecuteProposeDealDelegate = AddressOf Me.OnBeginExecuteProposeDeal
            End If
            If (Me.onEndExecuteProposeDealDelegate Is Nothing) Then
                Me.onEndExecuteProposeDealDelegate = AddressOf Me.OnEndExecuteProposeDeal
            End If
            If (Me.onExecuteProposeDealCompletedDelegate Is Nothing) Then
                Me.onExecuteProposeDealCompletedDelegate = AddressOf Me.OnExecuteProposeDealCompleted
            End If
            ' ClientBase.InvokeAsync calls the begin delegate with this array and calls the end
            ' delegate once the operation finishes. It then posts the completed delegate with an
            ' InvokeAsyncCompletedEventArgs carrying the end delegate's result array, any error,
            ' the cancelled flag and userState.
            MyBase.InvokeAsync(Me.onBeginExecuteProposeDealDelegate, New Object() {r_DTProposeTrn}, Me.onEndExecuteProposeDealDelegate, Me.onExecuteProposeDealCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-level implementation of the interface member. It does no mapping: it sends the
        ''' whole request over the channel ClientBase manages and blocks until the response arrives.
        ''' The flat overload below reaches the service through here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function executeUpliftProcess(ByVal request As PelnoVik.RS_CashService.executeUpliftProcessRequest) As PelnoVik.RS_CashService.executeUpliftProcessResponse Implements PelnoVik.RS_CashService.ICashService.executeUpliftProcess
            Return MyBase.Channel.executeUpliftProcess(request)
        End Function
        
        ''' <summary>
        ''' Flat synchronous form of the uplift call. It takes 31 ByVal inputs plus the ByRef
        ''' r_sErrMesg, copies all 32 into a new request and sends it through the message-level
        ''' member. It returns the Boolean result and writes the service's error text back into
        ''' r_sErrMesg.
        ''' </summary>
        Public Function executeUpliftProcess( _
                    ByVal v_sTrnCode As String,  _
                    ByVal v_sUpliftCshID As String,  _
                    ByVal v_sStockCode As String,  _
                    ByVal v_dbRate As Double,  _
                    ByVal v_dbUnitFaceValue As Double,  _
                    ByVal v_bManAccDate As Boolean,  _
                    ByVal v_dtAccDate As Date,  _
                    ByVal v_dtTradeDate As Date,  _
                    ByVal v_dtMaturityDate As Date,  _
                    ByVal v_sCPCode As String,  _
                    ByVal v_iCycle As Integer,  _
                    ByVal v_sFundcode As String,  _
                    ByVal VarsCustodian As String,  _
                    ByVal v_sSourceBankAccNo As String,  _
                    ByVal v_sSettCcy As String,  _
                    ByVal v_dbCostFC As Double,  _
                    ByVal v_dbCostSC As Double,  _
                    ByVal v_dbGrossProceed As Double,  _
                    ByVal v_dbExchRateSF As Double,  _
                    ByVal v_dbNetProceed As Double,  _
                    ByVal v_dbMstCostFC As Double,  _
                    ByVal v_sRemarks As String,  _
                    ByVal v_dbIntReceive As Double,  _
                    ByVal v_sTransfer As Boolean,  _
                    ByVal v_sFundCodeTransfer As String,  _
                    ByVal v_sCPCodeTransfer As String,  _
                    ByVal v_sSourceBankAccNoTransfer As String,  _
                    ByVal v_dtAccDateTransfer As Date,  _
                    ByVal v_sTrnIDCapital As String,  _
                    ByVal v_sKeyInBy As String,  _
                    ByVal v_dtDealerKeyInDate As Date,  _
                    ByRef r_sErrMesg As String) As Boolean
            ' A fresh request object is built on every call, so no field value from an earlier
            ' call can carry over into this one.
            Dim inValue As PelnoVik.RS_CashService.executeUpliftProcessRequest = New PelnoVik.RS_CashService.executeUpliftProcessRequest()
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sUpliftCshID = v_sUpliftCshID
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dbRate = v_dbRate
            inValue.v_dbUnitFaceValue = v_dbUnitFaceValue
            inValue.v_bManAccDate = v_bManAccDate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_iCycle = v_iCycle
            inValue.v_sFundcode = v_sFundcode
            inValue.VarsCustodian = VarsCustodian
            inValue.v_sSourceBankAccNo = v_sSourceBankAccNo
            inValue.v_sSettCcy = v_sSettCcy
            inValue.v_dbCostFC = v_dbCostFC
            inValue.v_dbCostSC = v_dbCostSC
            inValue.v_dbGrossProceed = v_dbGrossProceed
            inValue.v_dbExchRateSF = v_dbExchRateSF
            inValue.v_dbNetProceed = v_dbNetProceed
            inValue.v_dbMstCostFC = v_dbMstCostFC
            inValue.v_sRemarks = v_sRemarks
            inValue.v_dbIntReceive = v_dbIntReceive
            inValue.v_sTransfer = v_sTransfer
            inValue.v_sFundCodeTransfer = v_sFundCodeTransfer
            inValue.v_sCPCodeTransfer = v_sCPCodeTransfer
            inValue.v_sSourceBankAccNoTransfer = v_sSourceBankAccNoTransfer
            inValue.v_dtAccDateTransfer = v_dtAccDateTransfer
            inValue.v_sTrnIDCapital = v_sTrnIDCapital
            inValue.v_sKeyInBy = v_sKeyInBy
            inValue.v_dtDealerKeyInDate = v_dtDealerKeyInDate
            ' The caller's current r_sErrMesg also travels in the request. Once the call succeeds,
            ' the value the caller sees is the one from the response, not this one.
            inValue.r_sErrMesg = r_sErrMesg
            ' Casting Me to ICashService sends the call through the interface implementation above
            ' rather than straight to the channel, so both overloads share one path to the
            ' service.
            Dim retVal As PelnoVik.RS_CashService.executeUpliftProcessResponse = CType(Me,PelnoVik.RS_CashService.ICashService).executeUpliftProcess(inValue)
            ' The ByRef message is copied back only after the call returns. If the service call
            ' throws, r_sErrMesg keeps its incoming value and the exception propagates to the
            ' caller. If the response field is Nothing, the caller receives Nothing.
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.executeUpliftProcessResult
        End Function
        
        ''' <summary>
        ''' Starts the message-level call on the channel and returns at once. The returned
        ''' IAsyncResult must later be passed to EndexecuteUpliftProcess to obtain the response;
        ''' callback and asyncState go to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginexecuteUpliftProcess(ByVal request As PelnoVik.RS_CashService.executeUpliftProcessRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginexecuteUpliftProcess
            Return MyBase.Channel.BeginexecuteUpliftProcess(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flat begin form. r_sErrMesg is ByVal here because a ByRef argument cannot be filled in
        ''' after the method has already returned. The updated text is read later through the
        ''' two-argument EndexecuteUpliftProcess overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginexecuteUpliftProcess( _
                    ByVal v_sTrnCode As String,  _
                    ByVal v_sUpliftCshID As String,  _
                    ByVal v_sStockCode As String,  _
                    ByVal v_dbRate As Double,  _
                    ByVal v_dbUnitFaceValue As Double,  _
                    ByVal v_bManAccDate As Boolean,  _
                    ByVal v_dtAccDate As Date,  _
                    ByVal v_dtTradeDate As Date,  _
                    ByVal v_dtMaturityDate As Date,  _
                    ByVal v_sCPCode As String,  _
                    ByVal v_iCycle As Integer,  _
                    ByVal v_sFundcode As String,  _
                    ByVal VarsCustodian As String,  _
                    ByVal v_sSourceBankAccNo As String,  _
                    ByVal v_sSettCcy As String,  _
                    ByVal v_dbCostFC As Double,  _
                    ByVal v_dbCostSC As Double,  _
                    ByVal v_dbGrossProceed As Double,  _
                    ByVal v_dbExchRateSF As Double,  _
                    ByVal v_dbNetProceed As Double,  _
                    ByVal v_dbMstCostFC As Double,  _
                    ByVal v_sRemarks As String,  _
                    ByVal v_dbIntReceive As Double,  _
                    ByVal v_sTransfer As Boolean,  _
                    ByVal v_sFundCodeTransfer As String,  _
                    ByVal v_sCPCodeTransfer As String,  _
                    ByVal v_sSourceBankAccNoTransfer As String,  _
                    ByVal v_dtAccDateTransfer As Date,  _
                    ByVal v_sTrnIDCapital As String,  _
                    ByVal v_sKeyInBy As String,  _
                    ByVal v_dtDealerKeyInDate As Date,  _
                    ByVal r_sErrMesg As String,  _
                    ByVal callback As System.AsyncCallback,  _
                    ByVal asyncState As Object) As System.IAsyncResult
            ' Same field-by-field copy as the synchronous overload. The values are captured into
            ' the request at Begin time, so later reassignment of the caller's variables has no
            ' effect on this call.
            Dim inValue As PelnoVik.RS_CashService.executeUpliftProcessRequest = New PelnoVik.RS_CashService.executeUpliftProcessRequest()
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sUpliftCshID = v_sUpliftCshID
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dbRate = v_dbRate
            inValue.v_dbUnitFaceValue = v_dbUnitFaceValue
            inValue.v_bManAccDate = v_bManAccDate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_iCycle = v_iCycle
            inValue.v_sFundcode = v_sFundcode
            inValue.VarsCustodian = VarsCustodian
            inValue.v_sSourceBankAccNo = v_sSourceBankAccNo
            inValue.v_sSettCcy = v_sSettCcy
            inValue.v_dbCostFC = v_dbCostFC
            inValue.v_dbCostSC = v_dbCostSC
            inValue.v_dbGrossProceed = v_dbGrossProceed
            inValue.v_dbExchRateSF = v_dbExchRateSF
            inValue.v_dbNetProceed = v_dbNetProceed
            inValue.v_dbMstCostFC = v_dbMstCostFC
            inValue.v_sRemarks = v_sRemarks
            inValue.v_dbIntReceive = v_dbIntReceive
            inValue.v_sTransfer = v_sTransfer
            inValue.v_sFundCodeTransfer = v_sFundCodeTransfer
            inValue.v_sCPCodeTransfer = v_sCPCodeTransfer
            inValue.v_sSourceBankAccNoTransfer = v_sSourceBankAccNoTransfer
            inValue.v_dtAccDateTransfer = v_dtAccDateTransfer
            inValue.v_sTrnIDCapital = v_sTrnIDCapital
            inValue.v_sKeyInBy = v_sKeyInBy
            inValue.v_dtDealerKeyInDate = v_dtDealerKeyInDate
            inValue.r_sErrMesg = r_sErrMesg
            ' Routed through the interface member so that the channel-level begin is the single
            ' place where the request is sent.
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginexecuteUpliftProcess(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the channel operation started by a Begin call with the matching IAsyncResult
        ''' and returns the raw response object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndexecuteUpliftProcess(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.executeUpliftProcessResponse Implements PelnoVik.RS_CashService.ICashService.EndexecuteUpliftProcess
            Return MyBase.Channel.EndexecuteUpliftProcess(result)
        End Function
        
        ''' <summary>
        ''' Flat end form. It unwraps the response into the Boolean result and the ByRef error
        ''' message, mirroring the outputs of the synchronous overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndexecuteUpliftProcess(ByVal result As System.IAsyncResult, ByRef r_sErrMesg As String) As Boolean
            ' The interface cast reaches the message-level End member above; calling this
            ' two-argument overload's name without the cast would not select the single-argument
            ' implementation.
            Dim retVal As PelnoVik.RS_CashService.executeUpliftProcessResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndexecuteUpliftProcess(result)
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.executeUpliftProcessResult
        End Function
        
        ''' <summary>
        ''' Begin delegate given to InvokeAsync. It reads 32 values back from the array in the exact
        ''' order executeUpliftProcessAsync wrote them, from v_sTrnCode at index 0 to r_sErrMesg at
        ''' index 31. If the two lists get out of step, the CType conversions either pass a
        ''' converted value into the wrong parameter or throw, so the two lists must be edited
        ''' together.
        ''' </summary>
        Private Function OnBeginexecuteUpliftProcess(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sTrnCode As String = CType(inValues(0),String)
            Dim v_sUpliftCshID As String = CType(inValues(1),String)
            Dim v_sStockCode As String = CType(inValues(2),String)
            Dim v_dbRate As Double = CType(inValues(3),Double)
            Dim v_dbUnitFaceValue As Double = CType(inValues(4),Double)
            Dim v_bManAccDate As Boolean = CType(inValues(5),Boolean)
            Dim v_dtAccDate As Date = CType(inValues(6),Date)
            Dim v_dtTradeDate As Date = CType(inValues(7),Date)
            Dim v_dtMaturityDate As Date = CType(inValues(8),Date)
            Dim v_sCPCode As String = CType(inValues(9),String)
            Dim v_iCycle As Integer = CType(inValues(10),Integer)
            Dim v_sFundcode As String = CType(inValues(11),String)
            Dim VarsCustodian As String = CType(inValues(12),String)
            Dim v_sSourceBankAccNo As String = CType(inValues(13),String)
            Dim v_sSettCcy As String = CType(inValues(14),String)
            Dim v_dbCostFC As Double = CType(inValues(15),Double)
            Dim v_dbCostSC As Double = CType(inValues(16),Double)
            Dim v_dbGrossProceed As Double = CType(inValues(17),Double)
            Dim v_dbExchRateSF As Double = CType(inValues(18),Double)
            Dim v_dbNetProceed As Double = CType(inValues(19),Double)
            Dim v_dbMstCostFC As Double = CType(inValues(20),Double)
            Dim v_sRemarks As String = CType(inValues(21),String)
            Dim v_dbIntReceive As Double = CType(inValues(22),Double)
            Dim v_sTransfer As Boolean = CType(inValues(23),Boolean)
            Dim v_sFundCodeTransfer As String = CType(inValues(24),String)
            Dim v_sCPCodeTransfer As String = CType(inValues(25),String)
            Dim v_sSourceBankAccNoTransfer As String = CType(inValues(26),String)
            Dim v_dtAccDateTransfer As Date = CType(inValues(27),Date)
            Dim v_sTrnIDCapital As String = CType(inValues(28),String)
            Dim v_sKeyInBy As String = CType(inValues(29),String)
            Dim v_dtDealerKeyInDate As Date = CType(inValues(30),Date)
            ' The error message rides in the input array as well, because the request carries it
            ' in both directions.
            Dim r_sErrMesg As String = CType(inValues(31),String)
            ' Hands off to the flat Begin overload, which builds the request. callback and
            ' asyncState are the ones InvokeAsync supplied, so completion flows back into
            ' ClientBase's own bookkeeping and then on to the end delegate.
            Return Me.BeginexecuteUpliftProcess(v_sTrnCode, v_sUpliftCshID, v_sStockCode, v_dbRate, v_dbUnitFaceValue, v_bManAccDate, v_dtAccDate, v_dtTradeDate, v_dtMaturityDate, v_sCPCode, v_iCycle, v_sFundcode, VarsCustodian, v_sSourceBankAccNo, v_sSettCcy, v_dbCostFC, v_dbCostSC, v_dbGrossProceed, v_dbExchRateSF, v_dbNetProceed, v_dbMstCostFC, v_sRemarks, v_dbIntReceive, v_sTransfer, v_sFundCodeTransfer, v_sCPCodeTransfer, v_sSourceBankAccNoTransfer, v_dtAccDateTransfer, v_sTrnIDCapital, v_sKeyInBy, v_dtDealerKeyInDate, r_sErrMesg, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate given to InvokeAsync. Its returned array becomes e.Results in the completed
        ''' handler, so the order matters: element 0 is the error message and element 1 is the
        ''' Boolean result, in that order for executeUpliftProcessCompletedEventArgs.
        ''' </summary>
        Private Function OnEndexecuteUpliftProcess(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization(Of String) yields Nothing. The variable only needs
            ' a value before it is passed ByRef, and the End overload overwrites it from the
            ' response.
            Dim r_sErrMesg As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Boolean = Me.EndexecuteUpliftProcess(result, r_sErrMesg)
            Return New Object() {r_sErrMesg, retVal}
        End Function
        
        ''' <summary>
        ''' Completed delegate, posted by InvokeAsync after the end delegate has run or failed.
        ''' executeUpliftProcessCompletedEvent is the backing field Visual Basic creates for the
        ''' event, so the test skips all work when nobody has subscribed; the results are then
        ''' dropped.
        ''' </summary>
        Private Sub OnexecuteUpliftProcessCompleted(ByVal state As Object)
            If (Not (Me.executeUpliftProcessCompletedEvent) Is Nothing) Then
                ' state is the InvokeAsyncCompletedEventArgs built by ClientBase. Error, Cancelled
                ' and UserState are forwarded unchanged, so subscribers can check e.Error before
                ' reading any result.
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent executeUpliftProcessCompleted(Me, New executeUpliftProcessCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state. It passes Nothing as userState, so completed events from
        ''' overlapping calls started here cannot be told apart by UserState.
        ''' </summary>
        Public Overloads Sub executeUpliftProcessAsync( _
                    ByVal v_sTrnCode As String,  _
                    ByVal v_sUpliftCshID As String,  _
                    ByVal v_sStockCode As String,  _
                    ByVal v_dbRate As Double,  _
                    ByVal v_dbUnitFaceValue As Double,  _
                    ByVal v_bManAccDate As Boolean,  _
                    ByVal v_dtAccDate As Date,  _
                    ByVal v_dtTradeDate As Date,  _
                    ByVal v_dtMaturityDate As Date,  _
                    ByVal v_sCPCode As String,  _
                    ByVal v_iCycle As Integer,  _
                    ByVal v_sFundcode As String,  _
                    ByVal VarsCustodian As String,  _
                    ByVal v_sSourceBankAccNo As String,  _
                    ByVal v_sSettCcy As String,  _
                    ByVal v_dbCostFC As Double,  _
                    ByVal v_dbCostSC As Double,  _
                    ByVal v_dbGrossProceed As Double,  _
                    ByVal v_dbExchRateSF As Double,  _
                    ByVal v_dbNetProceed As Double,  _
                    ByVal v_dbMstCostFC As Double,  _
                    ByVal v_sRemarks As String,  _
                    ByVal v_dbIntReceive As Double,  _
                    ByVal v_sTransfer As Boolean,  _
                    ByVal v_sFundCodeTransfer As String,  _
                    ByVal v_sCPCodeTransfer As String,  _
                    ByVal v_sSourceBankAccNoTransfer As String,  _
                    ByVal v_dtAccDateTransfer As Date,  _
                    ByVal v_sTrnIDCapital As String,  _
                    ByVal v_sKeyInBy As String,  _
                    ByVal v_dtDealerKeyInDate As Date,  _
                    ByVal r_sErrMesg As String)
            Me.executeUpliftProcessAsync(v_sTrnCode, v_sUpliftCshID, v_sStockCode, v_dbRate, v_dbUnitFaceValue, v_bManAccDate, v_dtAccDate, v_dtTradeDate, v_dtMaturityDate, v_sCPCode, v_iCycle, v_sFundcode, VarsCustodian, v_sSourceBankAccNo, v_sSettCcy, v_dbCostFC, v_dbCostSC, v_dbGrossProceed, v_dbExchRateSF, v_dbNetProceed, v_dbMstCostFC, v_sRemarks, v_dbIntReceive, v_sTransfer, v_sFundCodeTransfer, v_sCPCodeTransfer, v_sSourceBankAccNoTransfer, v_dtAccDateTransfer, v_sTrnIDCapital, v_sKeyInBy, v_dtDealerKeyInDate, r_sErrMesg, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the uplift call on ClientBase's event-based path and returns at once. The outcome
        ''' arrives through the executeUpliftProcessCompleted event rather than a return value,
        ''' which is why r_sErrMesg is ByVal here; its updated text is delivered in the event's
        ''' results.
        ''' </summary>
        Public Overloads Sub executeUpliftProcessAsync( _
                    ByVal v_sTrnCode As String,  _
                    ByVal v_sUpliftCshID As String,  _
                    ByVal v_sStockCode As String,  _
                    ByVal v_dbRate As Double,  _
                    ByVal v_dbUnitFaceValue As Double,  _
                    ByVal v_bManAccDate As Boolean,  _
                    ByVal v_dtAccDate As Date,  _
                    ByVal v_dtTradeDate As Date,  _
                    ByVal v_dtMaturityDate As Date,  _
                    ByVal v_sCPCode As String,  _
                    ByVal v_iCycle As Integer,  _
                    ByVal v_sFundcode As String,  _
                    ByVal VarsCustodian As String,  _
                    ByVal v_sSourceBankAccNo As String,  _
                    ByVal v_sSettCcy As String,  _
                    ByVal v_dbCostFC As Double,  _
                    ByVal v_dbCostSC As Double,  _
                    ByVal v_dbGrossProceed As Double,  _
                    ByVal v_dbExchRateSF As Double,  _
                    ByVal v_dbNetProceed As Double,  _
                    ByVal v_dbMstCostFC As Double,  _
                    ByVal v_sRemarks As String,  _
                    ByVal v_dbIntReceive As Double,  _
                    ByVal v_sTransfer As Boolean,  _
                    ByVal v_sFundCodeTransfer As String,  _
                    ByVal v_sCPCodeTransfer As String,  _
                    ByVal v_sSourceBankAccNoTransfer As String,  _
                    ByVal v_dtAccDateTransfer As Date,  _
                    ByVal v_sTrnIDCapital As String,  _
                    ByVal v_sKeyInBy As String,  _
                    ByVal v_dtDealerKeyInDate As Date,  _
                    ByVal r_sErrMesg As String,  _
                    ByVal userState As Object)
            ' The three delegates are created once per client instance and cached in fields, so
            ' repeated calls reuse the same delegate objects.
            If (Me.onBeginexecuteUpliftProcessDelegate Is Nothing) Then
                Me.onBeginexecuteUpliftProcessDelegate = AddressOf Me.OnBeginexecuteUpliftProcess
            End If
            If (Me.onEndexecuteUpliftProcessDelegate Is Nothing) Then
                Me.onEndexecuteUpliftProcessDelegate = AddressOf Me.OnEndexecuteUpliftProcess
            End If
            If (Me.onexecuteUpliftProcessCompletedDelegate Is Nothing) Then
                Me.onexecuteUpliftProcessCompletedDelegate = AddressOf Me.OnexecuteUpliftProcessCompleted
            End If
            ' The order of this 32-element array is the contract with OnBeginexecuteUpliftProcess.
            ' The Double, Integer, Boolean and Date values are boxed here and converted back by
            ' index there.
            MyBase.InvokeAsync(Me.onBeginexecuteUpliftProcessDelegate, New Object() {v_sTrnCode, v_sUpliftCshID, v_sStockCode, v_dbRate, v_dbUnitFaceValue, v_bManAccDate, v_dtAccDate, v_dtTradeDate, v_dtMaturityDate, v_sCPCode, v_iCycle, v_sFundcode, VarsCustodian, v_sSourceBankAccNo, v_sSettCcy, v_dbCostFC, v_dbCostSC, v_dbGrossProceed, v_dbExchRateSF, v_dbNetProceed, v_dbMstCostFC, v_sRemarks, v_dbIntReceive, v_sTransfer, v_sFundCodeTransfer, v_sCPCodeTransfer, v_sSourceBankAccNoTransfer, v_dtAccDateTransfer, v_sTrnIDCapital, v_sKeyInBy, v_dtDealerKeyInDate, r_sErrMesg}, Me.onEndexecuteUpliftProcessDelegate, Me.onexecuteUpliftProcessCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-level form of the quick cash adjustment. It forwards the request object to the
        ''' channel and blocks until the response arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function executeQuickCashAdjustment(ByVal request As PelnoVik.RS_CashService.executeQuickCashAdjustmentRequest) As PelnoVik.RS_CashService.executeQuickCashAdjustmentResponse Implements PelnoVik.RS_CashService.ICashService.executeQuickCashAdjustment
            Return MyBase.Channel.executeQuickCashAdjustment(request)
        End Function
        
        ''' <summary>
        ''' Flat synchronous form taking four inputs and a ByRef error message. Like the uplift
        ''' overload, it returns the service's Boolean result and replaces r_sErrMesg with the text
        ''' from the response.
        ''' </summary>
        Public Function executeQuickCashAdjustment( _
                    ByVal v_sqMasterID As String,  _
                    ByVal v_dbRate As Double,  _
                    ByVal v_dtAccDate As Date,  _
                    ByVal v_dtMaturityDate As Date,  _
                    ByRef r_sErrMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_CashService.executeQuickCashAdjustmentRequest = New PelnoVik.RS_CashService.executeQuickCashAdjustmentRequest()
            inValue.v_sqMasterID = v_sqMasterID
            inValue.v_dbRate = v_dbRate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            ' The caller's error text goes out in the request. After a successful call it is
            ' overwritten by whatever the response carries, including Nothing.
            inValue.r_sErrMesg = r_sErrMesg
            ' The interface cast keeps a single path to the channel through the message-level
            ' member above.
            Dim retVal As PelnoVik.RS_CashService.executeQuickCashAdjustmentResponse = CType(Me,PelnoVik.RS_CashService.ICashService).executeQuickCashAdjustment(inValue)
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.executeQuickCashAdjustmentResult
        End Function
        
        ''' <summary>
        ''' Channel-level begin. The IAsyncResult it returns must be handed back to
        ''' EndexecuteQuickCashAdjustment.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginexecuteQuickCashAdjustment(ByVal request As PelnoVik.RS_CashService.executeQuickCashAdjustmentRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginexecuteQuickCashAdjustment
            Return MyBase.Channel.BeginexecuteQuickCashAdjustment(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flat begin form. Here r_sErrMesg is only an input; the reply text is retrieved through
        ''' the ByRef End overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginexecuteQuickCashAdjustment(ByVal v_sqMasterID As String, ByVal v_dbRate As Double, ByVal v_dtAccDate As Date, ByVal v_dtMaturityDate As Date, ByVal r_sErrMesg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.executeQuickCashAdjustmentRequest = New PelnoVik.RS_CashService.executeQuickCashAdjustmentRequest()
            inValue.v_sqMasterID = v_sqMasterID
            inValue.v_dbRate = v_dbRate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.r_sErrMesg = r_sErrMesg
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginexecuteQuickCashAdjustment(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Channel-level end, returning the raw response for the matching IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndexecuteQuickCashAdjustment(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.executeQuickCashAdjustmentResponse Implements PelnoVik.RS_CashService.ICashService.EndexecuteQuickCashAdjustment
            Return MyBase.Channel.EndexecuteQuickCashAdjustment(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the response for callers of the flat Begin overload: the Boolean is returned and
        ''' the message is written to r_sErrMesg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndexecuteQuickCashAdjustment(ByVal result As System.IAsyncResult, ByRef r_sErrMesg As String) As Boolean
            Dim retVal As PelnoVik.RS_CashService.executeQuickCashAdjustmentResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndexecuteQuickCashAdjustment(result)
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.executeQuickCashAdjustmentResult
        End Function
        
        ''' <summary>
        ''' Begin delegate for InvokeAsync. It reads v_sqMasterID, v_dbRate, v_dtAccDate,
        ''' v_dtMaturityDate and r_sErrMesg from indices 0 to 4, the order in which
        ''' executeQuickCashAdjustmentAsync packs them.
        ''' </summary>
        Private Function OnBeginexecuteQuickCashAdjustment(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sqMasterID As String = CType(inValues(0),String)
            Dim v_dbRate As Double = CType(inValues(1),Double)
            Dim v_dtAccDate As Date = CType(inValues(2),Date)
            Dim v_dtMaturityDate As Date = CType(inValues(3),Date)
            Dim r_sErrMesg As String = CType(inValues(4),String)
            Return Me.BeginexecuteQuickCashAdjustment(v_sqMasterID, v_dbRate, v_dtAccDate, v_dtMaturityDate, r_sErrMesg, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate. It returns the error text first and the result second, so e.Results(0) is
        ''' the message and e.Results(1) is the Boolean passed on to the completed event args.
        ''' </summary>
        Private Function OnEndexecuteQuickCashAdjustment(ByVal result As System.IAsyncResult) As Object()
            ' Starts as Nothing, then is filled by the ByRef End overload from the response.
            Dim r_sErrMesg As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Boolean = Me.EndexecuteQuickCashAdjustment(result, r_sErrMesg)
            Return New Object() {r_sErrMesg, retVal}
        End Function
        
        ''' <summary>
        ''' Completed delegate. It raises the public event only when a handler is attached, wrapping
        ''' ClientBase's results, error, cancelled flag and user state.
        ''' </summary>
        Private Sub OnexecuteQuickCashAdjustmentCompleted(ByVal state As Object)
            If (Not (Me.executeQuickCashAdjustmentCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent executeQuickCashAdjustmentCompleted(Me, New executeQuickCashAdjustmentCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; it forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub executeQuickCashAdjustmentAsync(ByVal v_sqMasterID As String, ByVal v_dbRate As Double, ByVal v_dtAccDate As Date, ByVal v_dtMaturityDate As Date, ByVal r_sErrMesg As String)
            Me.executeQuickCashAdjustmentAsync(v_sqMasterID, v_dbRate, v_dtAccDate, v_dtMaturityDate, r_sErrMesg, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based quick cash adjustment. It returns immediately and reports through
        ''' executeQuickCashAdjustmentCompleted.
        ''' </summary>
        Public Overloads Sub executeQuickCashAdjustmentAsync(ByVal v_sqMasterID As String, ByVal v_dbRate As Double, ByVal v_dtAccDate As Date, ByVal v_dtMaturityDate As Date, ByVal r_sErrMesg As String, ByVal userState As Object)
            ' The three delegates are created once on first use and reused by every later call on
            ' this client.
            If (Me.onBeginexecuteQuickCashAdjustmentDelegate Is Nothing) Then
                Me.onBeginexecuteQuickCashAdjustmentDelegate = AddressOf Me.OnBeginexecuteQuickCashAdjustment
            End If
            If (Me.onEndexecuteQuickCashAdjustmentDelegate Is Nothing) Then
                Me.onEndexecuteQuickCashAdjustmentDelegate = AddressOf Me.OnEndexecuteQuickCashAdjustment
            End If
            If (Me.onexecuteQuickCashAdjustmentCompletedDelegate Is Nothing) Then
                Me.onexecuteQuickCashAdjustmentCompletedDelegate = AddressOf Me.OnexecuteQuickCashAdjustmentCompleted
            End If
            ' The array order must match the indices read in OnBeginexecuteQuickCashAdjustment.
            MyBase.InvokeAsync(Me.onBeginexecuteQuickCashAdjustmentDelegate, New Object() {v_sqMasterID, v_dbRate, v_dtAccDate, v_dtMaturityDate, r_sErrMesg}, Me.onEndexecuteQuickCashAdjustmentDelegate, Me.onexecuteQuickCashAdjustmentCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-level lookup. It sends the request object over the channel and waits for the
        ''' response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashFlowTrnByBizDateNStockCurr(ByVal request As PelnoVik.RS_CashService.GetCashFlowTrnByBizDateNStockCurrRequest) As PelnoVik.RS_CashService.GetCashFlowTrnByBizDateNStockCurrResponse Implements PelnoVik.RS_CashService.ICashService.GetCashFlowTrnByBizDateNStockCurr
            Return MyBase.Channel.GetCashFlowTrnByBizDateNStockCurr(request)
        End Function
        
        ''' <summary>
        ''' Flat synchronous lookup. It copies the five filter values into a request and returns the
        ''' data table carried in the response. Unlike the other operations there is no ByRef error
        ''' message, so the table is the only output.
        ''' </summary>
        Public Function GetCashFlowTrnByBizDateNStockCurr( _
                    ByVal v_sStockCurr As String,  _
                    ByVal v_dtBizDate As Date,  _
                    ByVal v_iCycle As Integer,  _
                    ByVal sFundCode As String,  _
                    ByVal v_sCurrentCompanyID As String) As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable
            Dim inValue As PelnoVik.RS_CashService.GetCashFlowTrnByBizDateNStockCurrRequest = New PelnoVik.RS_CashService.GetCashFlowTrnByBizDateNStockCurrRequest()
            inValue.v_sStockCurr = v_sStockCurr
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_iCycle = v_iCycle
            inValue.sFundCode = sFundCode
            inValue.v_sCurrentCompanyID = v_sCurrentCompanyID
            Dim retVal As PelnoVik.RS_CashService.GetCashFlowTrnByBizDateNStockCurrResponse = CType(Me,PelnoVik.RS_CashService.ICashService).GetCashFlowTrnByBizDateNStockCurr(inValue)
            ' The table is returned as the response holds it. If the response carries Nothing,
            ' Nothing reaches the caller.
            Return retVal.GetCashFlowTrnByBizDateNStockCurrResult
        End Function
        
        ''' <summary>
        ''' Channel-level begin for the lookup; callback and asyncState pass straight through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCashFlowTrnByBizDateNStockCurr(ByVal request As PelnoVik.RS_CashService.GetCashFlowTrnByBizDateNStockCurrRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ICashService.BeginGetCashFlowTrnByBizDateNStockCurr
            Return MyBase.Channel.BeginGetCashFlowTrnByBizDateNStockCurr(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flat begin form. It builds the request from the five values and starts it through the
        ''' interface member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetCashFlowTrnByBizDateNStockCurr(ByVal v_sStockCurr As String, ByVal v_dtBizDate As Date, ByVal v_iCycle As Integer, ByVal sFundCode As String, ByVal v_sCurrentCompanyID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetCashFlowTrnByBizDateNStockCurrRequest = New PelnoVik.RS_CashService.GetCashFlowTrnByBizDateNStockCurrRequest()
            inValue.v_sStockCurr = v_sStockCurr
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_iCycle = v_iCycle
            inValue.sFundCode = sFundCode
            inValue.v_sCurrentCompanyID = v_sCurrentCompanyID
            Return CType(Me,PelnoVik.RS_CashService.ICashService).BeginGetCashFlowTrnByBizDateNStockCurr(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Implements the interface's End member under a different name because a public
        ''' EndGetCashFlowTrnByBizDateNStockCurr with the same single IAsyncResult parameter exists
        ''' below. Visual Basic cannot overload two methods that differ only in return type, so
        ''' callers reach this one through an ICashService reference.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CashService_ICashService_EndGetCashFlowTrnByBizDateNStockCurr(ByVal result As System.IAsyncResult) As PelnoVik.RS_CashService.GetCashFlowTrnByBizDateNStockCurrResponse Implements PelnoVik.RS_CashService.ICashService.EndGetCashFlowTrnByBizDateNStockCurr
            Return MyBase.Channel.EndGetCashFlowTrnByBizDateNStockCurr(result)
        End Function
        
        ''' <summary>
        ''' Flat end form. It gets the response through the interface and returns just its data
        ''' table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetCashFlowTrnByBizDateNStockCurr(ByVal result As System.IAsyncResult) As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable
            ' The CType to ICashService is what selects the renamed implementation above. Calling
            ' EndGetCashFlowTrnByBizDateNStockCurr on Me here would call this method again
            ' instead.
            Dim retVal As PelnoVik.RS_CashService.GetCashFlowTrnByBizDateNStockCurrResponse = CType(Me,PelnoVik.RS_CashService.ICashService).EndGetCashFlowTrnByBizDateNStockCurr(result)
            Return retVal.GetCashFlowTrnByBizDateNStockCurrResult
        End Function
        
        ''' <summary>
        ''' Begin delegate. It reads v_sStockCurr, v_dtBizDate, v_iCycle, sFundCode and
        ''' v_sCurrentCompanyID from indices 0 to 4, so the array passed to InvokeAsync must use
        ''' that order.
        ''' </summary>
        Private Function OnBeginGetCashFlowTrnByBizDateNStockCurr(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sStockCurr As String = CType(inValues(0),String)
            Dim v_dtBizDate As Date = CType(inValues(1),Date)
            Dim v_iCycle As Integer = CType(inValues(2),Integer)
            Dim sFundCode As String = CType(inValues(3),String)
            Dim v_sCurrentCompanyID As String = CType(inValues(4),String)
            Return Me.BeginGetCashFlowTrnByBizDateNStockCurr(v_sStockCurr, v_dtBizDate, v_iCycle, sFundCode, v_sCurrentCompanyID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate. It wraps the table as the single element of the results array, so
        ''' e.Results(0) holds the table.
        ''' </summary>
        Private Function OnEndGetCashFlowTrnByBizDateNStockCurr(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable = Me.EndGetCashFlowTrnByBizDateNStockCurr(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completed delegate. It raises GetCashFlowTrnByBizDateNStockCurrCompleted only when a
        ''' handler is attached, forwarding ClientBase's results, error, cancelled flag and user
        ''' state.
        ''' </summary>
        Private Sub OnGetCashFlowTrnByBizDateNStockCurrCompleted(ByVal state As Object)
            If (Not (Me.GetCashFlowTrnByBizDateNStockCurrCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ICashService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetCashFlowTrnByBizDateNStockCurrCompleted(Me, New GetCashFlowTrnByBizDateNStockCurrCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state. It passes Nothing, so handlers see a Nothing UserState for
        ''' lookups started here.
        ''' </summary>
        Public Overloads Sub GetCashFlowTrnByBizDateNStockCurrAsync(ByVal v_sStockCurr As String, ByVal v_dtBizDate As Date, ByVal v_iCycle As Integer, ByVal sFundCode As String, ByVal v_sCurrentCompanyID As String)
            Me.GetCashFlowTrnByBizDateNStockCurrAsync(v_sStockCurr, v_dtBizDate, v_iCycle, sFundCode, v_sCurrentCompanyID, Nothing)
        End Sub
        
    End Class
    
End Namespace
