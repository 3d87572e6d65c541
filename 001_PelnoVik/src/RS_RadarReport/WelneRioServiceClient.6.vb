' Sends calls to the IWelneRioService contract through the channel held by ClientBase, offering
' each operation as a blocking call, as a Begin/End pair built on IAsyncResult, and as an
' event-based ...Async method. The blocking and Begin forms copy plain arguments into a request
' object and reach the channel by casting Me to the interface; the blocking and End forms then
' take the result property out of the response. The event-based form gives ClientBase.InvokeAsync
' an object array and three delegates that are created once and then reused: OnBegin unpacks the
' array by position and starts the Begin call, OnEnd turns the IAsyncResult into a result array,
' and OnCompleted raises the matching Completed event. In each ...Async method, the order of the
' array must match the indexes its OnBegin method reads.
Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    Partial Public Class WelneRioServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService)
        Implements PelnoVik.RS_RadarReport.IWelneRioService
        
        ''' <summary>
        ''' Unpacks the 36-slot array that the userState overload of BondEVTAsync builds, then
        ''' starts the call through BeginBondEVT, passing InvokeAsync's callback and state on
        ''' unchanged. Each index is tied to one parameter: inValues(0) becomes v_sMasterID,
        ''' inValues(4) becomes v_dtTradeDate and inValues(35) becomes v_sInvtType. If this list and
        ''' that array are reordered separately, values go to the wrong parameters, or the cast
        ''' fails when, for example, a String sits in a slot read as Double.
        ''' </summary>
        Private Function OnBeginBondEVT(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sMasterID As String = CType(inValues(0),String)
            Dim v_sSettGroupID As String = CType(inValues(1),String)
            Dim v_sFundcode As String = CType(inValues(2),String)
            Dim v_sStockCode As String = CType(inValues(3),String)
            ' Date and numeric slots hold boxed values, so each one is converted back from Object;
            ' Option Strict On requires this explicit CType for every slot.
            Dim v_dtTradeDate As Date = CType(inValues(4),Date)
            Dim v_sTrnCode As String = CType(inValues(5),String)
            Dim v_sTrnID As String = CType(inValues(6),String)
            Dim v_dFaceValue As Double = CType(inValues(7),Double)
            Dim v_dCost As Double = CType(inValues(8),Double)
            Dim v_dTranPrice As Double = CType(inValues(9),Double)
            Dim v_dPurchYTM As Double = CType(inValues(10),Double)
            Dim v_dGrossProceed As Double = CType(inValues(11),Double)
            Dim v_dNetProceed As Double = CType(inValues(12),Double)
            Dim v_dAccInt As Double = CType(inValues(13),Double)
            Dim v_dtPurchaseDt As Date = CType(inValues(14),Date)
            Dim v_dtValueDt As Date = CType(inValues(15),Date)
            Dim v_dtAccDate As Date = CType(inValues(16),Date)
            Dim v_sSettCurrency As String = CType(inValues(17),String)
            Dim v_sParcelID As String = CType(inValues(18),String)
            Dim v_dCustodianFee As Double = CType(inValues(19),Double)
            Dim v_sCustodianCode As String = CType(inValues(20),String)
            ' Index 21 and index 24 are the only Integer slots. The other numeric slots (7 to 13,
            ' 19 and 29 to 34) are Double, so moving an Integer into one of those positions
            ' changes which conversion runs.
            Dim v_iTranMethod As Integer = CType(inValues(21),Integer)
            Dim v_dtDealerKeyInDate As Date = CType(inValues(22),Date)
            Dim v_sDealerKeyInBy As String = CType(inValues(23),String)
            Dim v_iCrossTrade As Integer = CType(inValues(24),Integer)
            Dim v_sCounterParty As String = CType(inValues(25),String)
            Dim v_sRemarks As String = CType(inValues(26),String)
            Dim v_dtLCD As Date = CType(inValues(27),Date)
            Dim v_dtNCD As Date = CType(inValues(28),Date)
            Dim v_dExchgRate As Double = CType(inValues(29),Double)
            Dim v_dWSPrice As Double = CType(inValues(30),Double)
            Dim v_WSYield As Double = CType(inValues(31),Double)
            Dim v_dWSProfit As Double = CType(inValues(32),Double)
            Dim v_dWSSettledValue As Double = CType(inValues(33),Double)
            Dim v_dOtherFees As Double = CType(inValues(34),Double)
            Dim v_sInvtType As String = CType(inValues(35),String)
            ' The callback and asyncState go last, after all 36 values, in the order the Begin
            ' pattern expects.
            Return Me.BeginBondEVT(v_sMasterID, v_sSettGroupID, v_sFundcode, v_sStockCode, v_dtTradeDate, v_sTrnCode, v_sTrnID, v_dFaceValue, v_dCost, v_dTranPrice, v_dPurchYTM, v_dGrossProceed, v_dNetProceed, v_dAccInt, v_dtPurchaseDt, v_dtValueDt, v_dtAccDate, v_sSettCurrency, v_sParcelID, v_dCustodianFee, v_sCustodianCode, v_iTranMethod, v_dtDealerKeyInDate, v_sDealerKeyInBy, v_iCrossTrade, v_sCounterParty, v_sRemarks, v_dtLCD, v_dtNCD, v_dExchgRate, v_dWSPrice, v_WSYield, v_dWSProfit, v_dWSSettledValue, v_dOtherFees, v_sInvtType, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns Nothing because BondEVT has no result to carry. Calling EndBondEVT is still
        ''' needed, because it finishes the call, and ClientBase reports any exception it throws as
        ''' e.Error in the completion.
        ''' </summary>
        Private Function OnEndBondEVT(ByVal result As System.IAsyncResult) As Object()
            Me.EndBondEVT(result)
            Return Nothing
        End Function

        ''' <summary>
        ''' Runs when InvokeAsync reports that BondEVT has finished. The state it receives is the
        ''' InvokeAsyncCompletedEventArgs that ClientBase built for the call.
        ''' </summary>
        Private Sub OnBondEVTCompleted(ByVal state As Object)
            ' BondEVTCompletedEvent is the hidden backing field of the BondEVTCompleted event. If
            ' it is Nothing, there are no subscribers, so the event args are not built.
            If (Not (Me.BondEVTCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                ' Uses plain AsyncCompletedEventArgs, with no typed results class, because
                ' OnEndBondEVT returns no results; only the error, the cancelled flag and the user
                ' state are passed on.
                RaiseEvent BondEVTCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        '''<remarks/>
        Public Overloads Sub BondEVTAsync(ByVal v_sMasterID As String, ByVal v_sSettGroupID As String, ByVal v_sFundcode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String, ByVal v_sTrnID As String, ByVal v_dFaceValue As Double, ByVal v_dCost As Double, ByVal v_dTranPrice As Double, ByVal v_dPurchYTM As Double, ByVal v_dGrossProceed As Double, ByVal v_dNetProceed As Double, ByVal v_dAccInt As Double, ByVal v_dtPurchaseDt As Date, ByVal v_dtValueDt As Date, ByVal v_dtAccDate As Date, ByVal v_sSettCurrency As String, ByVal v_sParcelID As String, ByVal v_dCustodianFee As Double, ByVal v_sCustodianCode As String, ByVal v_iTranMethod As Integer, ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String, ByVal v_iCrossTrade As Integer, ByVal v_sCounterParty As String, ByVal v_sRemarks As String, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dExchgRate As Double, ByVal v_dWSPrice As Double, ByVal v_WSYield As Double, ByVal v_dWSProfit As Double, ByVal v_dWSSettledValue As Double, ByVal v_dOtherFees As Double, ByVal v_sInvtType As String)
            ' Passes Nothing as userState. A caller that runs several BondEVT calls at once should
            ' use the other overload, so each completion can be matched through e.UserState.
            Me.BondEVTAsync(v_sMasterID, v_sSettGroupID, v_sFundcode, v_sStockCode, v_dtTradeDate, v_sTrnCode, v_sTrnID, v_dFaceValue, v_dCost, v_dTranPrice, v_dPurchYTM, v_dGrossProceed, v_dNetProceed, v_dAccInt, v_dtPurchaseDt, v_dtValueDt, v_dtAccDate, v_sSettCurrency, v_sParcelID, v_dCustodianFee, v_sCustodianCode, v_iTranMethod, v_dtDealerKeyInDate, v_sDealerKeyInBy, v_iCrossTrade, v_sCounterParty, v_sRemarks, v_dtLCD, v_dtNCD, v_dExchgRate, v_dWSPrice, v_WSYield, v_dWSProfit, v_dWSSettledValue, v_dOtherFees, v_sInvtType, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub BondEVTAsync(ByVal v_sMasterID As String, ByVal v_sSettGroupID As String, ByVal v_sFundcode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String, ByVal v_sTrnID As String, ByVal v_dFaceValue As Double, ByVal v_dCost As Double, ByVal v_dTranPrice As Double, ByVal v_dPurchYTM As Double, ByVal v_dGrossProceed As Double, ByVal v_dNetProceed As Double, ByVal v_dAccInt As Double, ByVal v_dtPurchaseDt As Date, ByVal v_dtValueDt As Date, ByVal v_dtAccDate As Date, ByVal v_sSettCurrency As String, ByVal v_sParcelID As String, ByVal v_dCustodianFee As Double, ByVal v_sCustodianCode As String, ByVal v_iTranMethod As Integer, ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String, ByVal v_iCrossTrade As Integer, ByVal v_sCounterParty As String, ByVal v_sRemarks As String, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dExchgRate As Double, ByVal v_dWSPrice As Double, ByVal v_WSYield As Double, ByVal v_dWSProfit As Double, ByVal v_dWSSettledValue As Double, ByVal v_dOtherFees As Double, ByVal v_sInvtType As String, ByVal userState As Object)
            ' The three delegates are created on first use and kept in instance fields, so later
            ' calls on the same client reuse them.
            If (Me.onBeginBondEVTDelegate Is Nothing) Then
                Me.onBeginBondEVTDelegate = AddressOf Me.OnBeginBondEVT
            End If
            If (Me.onEndBondEVTDelegate Is Nothing) Then
                Me.onEndBondEVTDelegate = AddressOf Me.OnEndBondEVT
            End If
            If (Me.onBondEVTCompletedDelegate Is Nothing) Then
                Me.onBondEVTCompletedDelegate = AddressOf Me.OnBondEVTCompleted
            End If
            ' InvokeAsync calls the begin delegate with this array, calls the end delegate with
            ' the IAsyncResult, and then calls the completed delegate with the results, error,
            ' cancelled flag and userState. Value-type arguments are boxed here. The position of
            ' each value is the contract with OnBeginBondEVT: 36 entries, running from v_sMasterID
            ' at 0 to v_sInvtType at 35.
            Me.InvokeAsync(Me.onBeginBondEVTDelegate, New Object() {v_sMasterID, v_sSettGroupID, v_sFundcode, v_sStockCode, v_dtTradeDate, v_sTrnCode, v_sTrnID, v_dFaceValue, v_dCost, v_dTranPrice, v_dPurchYTM, v_dGrossProceed, v_dNetProceed, v_dAccInt, v_dtPurchaseDt, v_dtValueDt, v_dtAccDate, v_sSettCurrency, v_sParcelID, v_dCustodianFee, v_sCustodianCode, v_iTranMethod, v_dtDealerKeyInDate, v_sDealerKeyInBy, v_iCrossTrade, v_sCounterParty, v_sRemarks, v_dtLCD, v_dtNCD, v_dExchgRate, v_dWSPrice, v_WSYield, v_dWSProfit, v_dWSSettledValue, v_dOtherFees, v_sInvtType}, Me.onEndBondEVTDelegate, Me.onBondEVTCompletedDelegate, userState)
        End Sub

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadBondHoldingbyStock(ByVal request As PelnoVik.RS_RadarReport.LoadBondHoldingbyStockRequest) As PelnoVik.RS_RadarReport.LoadBondHoldingbyStockResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.LoadBondHoldingbyStock
            ' As the interface member for this operation, it is where both the blocking overload
            ' below and any caller holding IWelneRioService reach the channel.
            Return MyBase.Channel.LoadBondHoldingbyStock(request)
        End Function

        '''<remarks/>
        Public Function LoadBondHoldingbyStock(ByVal v_sStockCode As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer, ByVal v_sAction As String, ByVal v_iBackDate As Integer) As System.Data.DataTable
            ' Copies each argument into the request field of the same name; the request carries
            ' exactly these five values.
            Dim inValue As PelnoVik.RS_RadarReport.LoadBondHoldingbyStockRequest = New PelnoVik.RS_RadarReport.LoadBondHoldingbyStockRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_iRange = v_iRange
            inValue.v_sAction = v_sAction
            inValue.v_iBackDate = v_iBackDate
            ' Calls through the interface so that the call reaches the Implements member above,
            ' then returns only LoadBondHoldingbyStockResult from the response. Any exception from
            ' the channel reaches the caller unchanged.
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).LoadBondHoldingbyStock(inValue).LoadBondHoldingbyStockResult
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLoadBondHoldingbyStock(ByVal request As PelnoVik.RS_RadarReport.LoadBondHoldingbyStockRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginLoadBondHoldingbyStock
            ' The interface's Begin member hands the request, callback and state directly to the
            ' channel's Begin call.
            Return MyBase.Channel.BeginLoadBondHoldingbyStock(request, callback, asyncState)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginLoadBondHoldingbyStock(ByVal v_sStockCode As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer, ByVal v_sAction As String, ByVal v_iBackDate As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the same request as the blocking overload, so both forms send identical
            ' messages for the same arguments.
            Dim inValue As PelnoVik.RS_RadarReport.LoadBondHoldingbyStockRequest = New PelnoVik.RS_RadarReport.LoadBondHoldingbyStockRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_iRange = v_iRange
            inValue.v_sAction = v_sAction
            inValue.v_iBackDate = v_iBackDate
            ' The IAsyncResult returned here must be passed to EndLoadBondHoldingbyStock to get
            ' the table back.
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginLoadBondHoldingbyStock(inValue, callback, asyncState)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function RS_RadarReport_IWelneRioService_EndLoadBondHoldingbyStock(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.LoadBondHoldingbyStockResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndLoadBondHoldingbyStock
            ' Implements the interface's End member under a prefixed name. That name leaves
            ' EndLoadBondHoldingbyStock free for the overload below, which returns the table
            ' itself.
            Return MyBase.Channel.EndLoadBondHoldingbyStock(result)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndLoadBondHoldingbyStock(ByVal result As System.IAsyncResult) As System.Data.DataTable
            ' The cast to the interface is how this overload reaches the prefixed member above; it
            ' then takes the DataTable out of the response.
            Return CType(Me, PelnoVik.RS_RadarReport.IWelneRioService).EndLoadBondHoldingbyStock(result).LoadBondHoldingbyStockResult
        End Function

        ''' <summary>
        ''' Reads five slots in the order LoadBondHoldingbyStockAsync packs them: stock code,
        ''' accounting date, range, action, back date.
        ''' </summary>
        Private Function OnBeginLoadBondHoldingbyStock(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sStockCode As String = CType(inValues(0), String)
            Dim v_dtAccDate As Date = CType(inValues(1), Date)
            Dim v_iRange As Integer = CType(inValues(2), Integer)
            Dim v_sAction As String = CType(inValues(3), String)
            Dim v_iBackDate As Integer = CType(inValues(4), Integer)
            ' Starts the call through the plain-argument Begin overload, which builds the request
            ' object.
            Return Me.BeginLoadBondHoldingbyStock(v_sStockCode, v_dtAccDate, v_iRange, v_sAction, v_iBackDate, callback, asyncState)
        End Function

        ''' <summary>
        ''' Wraps the single DataTable in a one-element array; InvokeAsync exposes that array as
        ''' e.Results for the completed handler.
        ''' </summary>
        Private Function OnEndLoadBondHoldingbyStock(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataTable = Me.EndLoadBondHoldingbyStock(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises LoadBondHoldingbyStockCompleted only when there are subscribers, copying the
        ''' result array, error, cancelled flag and user state into the typed args.
        ''' </summary>
        Private Sub OnLoadBondHoldingbyStockCompleted(ByVal state As Object)
            If (Not (Me.LoadBondHoldingbyStockCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                ' Unlike BondEVT, this operation has a result, so e.Results is passed on and the
                ' typed LoadBondHoldingbyStockCompletedEventArgs is used.
                RaiseEvent LoadBondHoldingbyStockCompleted(Me, New PelnoVik.RS_RadarReport.LoadBondHoldingbyStockCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        '''<remarks/>
        Public Overloads Sub LoadBondHoldingbyStockAsync(ByVal v_sStockCode As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer, ByVal v_sAction As String, ByVal v_iBackDate As Integer)
            ' Uses Nothing as the user state; the overload below does the work.
            Me.LoadBondHoldingbyStockAsync(v_sStockCode, v_dtAccDate, v_iRange, v_sAction, v_iBackDate, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub LoadBondHoldingbyStockAsync(ByVal v_sStockCode As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer, ByVal v_sAction As String, ByVal v_iBackDate As Integer, ByVal userState As Object)
            ' The delegates are created lazily and cached in fields, one set per operation, so
            ' this operation never shares them with BondEVT or the others.
            If (Me.onBeginLoadBondHoldingbyStockDelegate Is Nothing) Then
                Me.onBeginLoadBondHoldingbyStockDelegate = AddressOf Me.OnBeginLoadBondHoldingbyStock
            End If
            If (Me.onEndLoadBondHoldingbyStockDelegate Is Nothing) Then
                Me.onEndLoadBondHoldingbyStockDelegate = AddressOf Me.OnEndLoadBondHoldingbyStock
            End If
            If (Me.onLoadBondHoldingbyStockCompletedDelegate Is Nothing) Then
                Me.onLoadBondHoldingbyStockCompletedDelegate = AddressOf Me.OnLoadBondHoldingbyStockCompleted
            End If
            ' The array order here must match the indexes read in OnBeginLoadBondHoldingbyStock:
            ' v_sStockCode at 0 up to v_iBackDate at 4.
            Me.InvokeAsync(Me.onBeginLoadBondHoldingbyStockDelegate, New Object() {v_sStockCode, v_dtAccDate, v_iRange, v_sAction, v_iBackDate}, Me.onEndLoadBondHoldingbyStockDelegate, Me.onLoadBondHoldingbyStockCompletedDelegate, userState)
        End Sub

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadBondHoldingbyStocknFund(ByVal request As PelnoVik.RS_RadarReport.LoadBondHoldingbyStocknFundRequest) As PelnoVik.RS_RadarReport.LoadBondHoldingbyStocknFundResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.LoadBondHoldingbyStocknFund
            ' Interface member for the stock-and-fund lookup; as with the other operations, calls
            ' from the typed overloads reach the channel here.
            Return MyBase.Channel.LoadBondHoldingbyStocknFund(request)
        End Function

        '''<remarks/>
        Public Function LoadBondHoldingbyStocknFund(ByVal v_sStockCode As String, ByVal v_sFundCode As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer, ByVal v_sAction As String) As System.Data.DataTable
            ' The request differs from LoadBondHoldingbyStock in carrying v_sFundCode and having
            ' no back-date field.
            Dim inValue As PelnoVik.RS_RadarReport.LoadBondHoldingbyStocknFundRequest = New PelnoVik.RS_RadarReport.LoadBondHoldingbyStocknFundRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_iRange = v_iRange
            inValue.v_sAction = v_sAction
            ' Returns only LoadBondHoldingbyStocknFundResult and drops the rest of the response
            ' wrapper.
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).LoadBondHoldingbyStocknFund(inValue).LoadBondHoldingbyStocknFundResult
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginLoadBondHoldingbyStocknFund(ByVal request As PelnoVik.RS_RadarReport.LoadBondHoldingbyStocknFundRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginLoadBondHoldingbyStocknFund
            ' The channel Begin call receives the caller's callback and state unchanged, so the
            ' callback runs against whatever state the caller passed.
            Return MyBase.Channel.BeginLoadBondHoldingbyStocknFund(request, callback, asyncState)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginLoadBondHoldingbyStocknFund(ByVal v_sStockCode As String, ByVal v_sFundCode As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer, ByVal v_sAction As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Fills the request in the same way as the blocking overload, so the two forms do not
            ' differ in what they send.
            Dim inValue As PelnoVik.RS_RadarReport.LoadBondHoldingbyStocknFundRequest = New PelnoVik.RS_RadarReport.LoadBondHoldingbyStocknFundRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_iRange = v_iRange
            inValue.v_sAction = v_sAction
            ' The cast to the interface routes the call to the Implements member, which talks to
            ' the channel.
            Return CType(Me,PelnoVik.RS_RadarReport.IWelneRioService).BeginLoadBondHoldingbyStocknFund(inValue, callback, asyncState)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function RS_RadarReport_IWelneRioService_EndLoadBondHoldingbyStocknFund(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.LoadBondHoldingbyStocknFundResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndLoadBondHoldingbyStocknFund
            ' Uses a prefixed name so the public EndLoadBondHoldingbyStocknFund can return the
            ' DataTable with the same parameter list.
            Return MyBase.Channel.EndLoadBondHoldingbyStocknFund(result)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndLoadBondHoldingbyStocknFund(ByVal result As System.IAsyncResult) As System.Data.DataTable
            ' Reaches the prefixed End member through the interface and returns the result table.
            Return CType(Me, PelnoVik.RS_RadarReport.IWelneRioService).EndLoadBondHoldingbyStocknFund(result).LoadBondHoldingbyStocknFundResult
        End Function

        ''' <summary>
        ''' Reads five slots: stock code at 0, fund code at 1, accounting date at 2, range at 3 and
        ''' action at 4. This differs from LoadBondHoldingbyStock, where the date is at 1, so the
        ''' two unpackers cannot be swapped.
        ''' </summary>
        Private Function OnBeginLoadBondHoldingbyStocknFund(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_sStockCode As String = CType(inValues(0), String)
            Dim v_sFundCode As String = CType(inValues(1), String)
            Dim v_dtAccDate As Date = CType(inValues(2), Date)
            Dim v_iRange As Integer = CType(inValues(3), Integer)
            Dim v_sAction As String = CType(inValues(4), String)
            ' Starts the call through the plain-argument Begin overload, passing InvokeAsync's
            ' callback and state.
            Return Me.BeginLoadBondHoldingbyStocknFund(v_sStockCode, v_sFundCode, v_dtAccDate, v_iRange, v_sAction, callback, asyncState)
        End Function

        ''' <summary>
        ''' Turns the completed call into a one-element result array for the typed completed event
        ''' args.
        ''' </summary>
        Private Function OnEndLoadBondHoldingbyStocknFund(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataTable = Me.EndLoadBondHoldingbyStocknFund(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Skips the work when LoadBondHoldingbyStocknFundCompleted has no subscribers. Otherwise
        ''' it casts state to ClientBase's completion args and forwards their contents.
        ''' </summary>
        Private Sub OnLoadBondHoldingbyStocknFundCompleted(ByVal state As Object)
            If (Not (Me.LoadBondHoldingbyStocknFundCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                RaiseEvent LoadBondHoldingbyStocknFundCompleted(Me, New PelnoVik.RS_RadarReport.LoadBondHoldingbyStocknFundCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        '''<remarks/>
        Public Overloads Sub LoadBondHoldingbyStocknFundAsync(ByVal v_sStockCode As String, ByVal v_sFundCode As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer, ByVal v_sAction As String)
            ' Passes Nothing as userState, so the completion cannot be matched to this particular
            ' call by state.
            Me.LoadBondHoldingbyStocknFundAsync(v_sStockCode, v_sFundCode, v_dtAccDate, v_iRange, v_sAction, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub LoadBondHoldingbyStocknFundAsync(ByVal v_sStockCode As String, ByVal v_sFundCode As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer, ByVal v_sAction As String, ByVal userState As Object)
            ' Caches the three delegates for this operation on first use.
            If (Me.onBeginLoadBondHoldingbyStocknFundDelegate Is Nothing) Then
                Me.onBeginLoadBondHoldingbyStocknFundDelegate = AddressOf Me.OnBeginLoadBondHoldingbyStocknFund
            End If
            If (Me.onEndLoadBondHoldingbyStocknFundDelegate Is Nothing) Then
                Me.onEndLoadBondHoldingbyStocknFundDelegate = AddressOf Me.OnEndLoadBondHoldingbyStocknFund
            End If
            If (Me.onLoadBondHoldingbyStocknFundCompletedDelegate Is Nothing) Then
                Me.onLoadBondHoldingbyStocknFundCompletedDelegate = AddressOf Me.OnLoadBondHoldingbyStocknFundCompleted
            End If
            ' Packs the five arguments in the order OnBeginLoadBondHoldingbyStocknFund reads them.
            ' The fund code sits at index 1 here.
            Me.InvokeAsync(Me.onBeginLoadBondHoldingbyStocknFundDelegate, New Object() {v_sStockCode, v_sFundCode, v_dtAccDate, v_iRange, v_sAction}, Me.onEndLoadBondHoldingbyStocknFundDelegate, Me.onLoadBondHoldingbyStocknFundCompletedDelegate, userState)
        End Sub

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function RS_RadarReport_IWelneRioService_GetFoBndTranbyTradeDate_Uploadedflag(ByVal request As PelnoVik.RS_RadarReport.GetFoBndTranbyTradeDate_UploadedflagRequest) As PelnoVik.RS_RadarReport.GetFoBndTranbyTradeDate_UploadedflagResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.GetFoBndTranbyTradeDate_Uploadedflag
            ' Implements the interface's synchronous member under a prefixed name, so the
            ' one-argument public method below can return the typed table directly.
            Return MyBase.Channel.GetFoBndTranbyTradeDate_Uploadedflag(request)
        End Function

        '''<remarks/>
        Public Function GetFoBndTranbyTradeDate_Uploadedflag(ByVal v_dtTradeDate As Date) As dsProBndFo.FoBndPositionTrnDataTable
            ' The request for this operation carries a single field: the trade date.
            Dim inValue As PelnoVik.RS_RadarReport.GetFoBndTranbyTradeDate_UploadedflagRequest = New PelnoVik.RS_RadarReport.GetFoBndTranbyTradeDate_UploadedflagRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            ' The cast is how this overload reaches the prefixed interface member. The result is a
            ' typed FoBndPositionTrnDataTable from dsProBndFo rather than a plain DataTable.
            Return CType(Me, PelnoVik.RS_RadarReport.IWelneRioService).GetFoBndTranbyTradeDate_Uploadedflag(inValue).GetFoBndTranbyTradeDate_UploadedflagResult
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function RS_RadarReport_IWelneRioService_BeginGetFoBndTranbyTradeDate_Uploadedflag(ByVal request As PelnoVik.RS_RadarReport.GetFoBndTranbyTradeDate_UploadedflagRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_RadarReport.IWelneRioService.BeginGetFoBndTranbyTradeDate_Uploadedflag
            ' Begin member of the interface, also prefixed; it forwards the request, callback and
            ' state to the channel.
            Return MyBase.Channel.BeginGetFoBndTranbyTradeDate_Uploadedflag(request, callback, asyncState)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginGetFoBndTranbyTradeDate_Uploadedflag(ByVal v_dtTradeDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Wraps the trade date in a request object before starting the call.
            Dim inValue As PelnoVik.RS_RadarReport.GetFoBndTranbyTradeDate_UploadedflagRequest = New PelnoVik.RS_RadarReport.GetFoBndTranbyTradeDate_UploadedflagRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            ' Goes through the interface, since the Begin member that takes a request has a
            ' prefixed name.
            Return CType(Me, PelnoVik.RS_RadarReport.IWelneRioService).BeginGetFoBndTranbyTradeDate_Uploadedflag(inValue, callback, asyncState)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function RS_RadarReport_IWelneRioService_EndGetFoBndTranbyTradeDate_Uploadedflag(ByVal result As System.IAsyncResult) As PelnoVik.RS_RadarReport.GetFoBndTranbyTradeDate_UploadedflagResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.EndGetFoBndTranbyTradeDate_Uploadedflag
            ' End member of the interface; it returns the whole response, from which the overload
            ' below extracts the table.
            Return MyBase.Channel.EndGetFoBndTranbyTradeDate_Uploadedflag(result)
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndGetFoBndTranbyTradeDate_Uploadedflag(ByVal result As System.IAsyncResult) As dsProBndFo.FoBndPositionTrnDataTable
            ' Returns GetFoBndTranbyTradeDate_UploadedflagResult, the typed position-transaction
            ' table, from the response.
            Return CType(Me, PelnoVik.RS_RadarReport.IWelneRioService).EndGetFoBndTranbyTradeDate_Uploadedflag(result).GetFoBndTranbyTradeDate_UploadedflagResult
        End Function

        ''' <summary>
        ''' The array holds only one slot, the trade date at index 0.
        ''' </summary>
        Private Function OnBeginGetFoBndTranbyTradeDate_Uploadedflag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim v_dtTradeDate As Date = CType(inValues(0), Date)
            Return Me.BeginGetFoBndTranbyTradeDate_Uploadedflag(v_dtTradeDate, callback, asyncState)
        End Function

        ''' <summary>
        ''' Wraps the typed table in a one-element array for InvokeAsync to place in e.Results.
        ''' </summary>
        Private Function OnEndGetFoBndTranbyTradeDate_Uploadedflag(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As dsProBndFo.FoBndPositionTrnDataTable = Me.EndGetFoBndTranbyTradeDate_Uploadedflag(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises GetFoBndTranbyTradeDate_UploadedflagCompleted with the result array, error,
        ''' cancelled flag and user state, but only when the event has subscribers.
        ''' </summary>
        Private Sub OnGetFoBndTranbyTradeDate_UploadedflagCompleted(ByVal state As Object)
            If (Not (Me.GetFoBndTranbyTradeDate_UploadedflagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetFoBndTranbyTradeDate_UploadedflagCompleted(Me, New PelnoVik.RS_RadarReport.GetFoBndTranbyTradeDate_UploadedflagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        '''<remarks/>
        Public Overloads Sub GetFoBndTranbyTradeDate_UploadedflagAsync(ByVal v_dtTradeDate As Date)
            ' Forwards to the overload below with Nothing as the user state.
            Me.GetFoBndTranbyTradeDate_UploadedflagAsync(v_dtTradeDate, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub GetFoBndTranbyTradeDate_UploadedflagAsync(ByVal v_dtTradeDate As Date, ByVal userState As Object)
            ' Each of the three delegate fields is checked and filled separately on first use,
            ' then reused on later calls.
            If (Me.onBeginGetFoBndTranbyTradeDate_UploadedflagDelegate Is Nothing) Then
                Me.onBeginGetFoBndTranbyTradeDate_UploadedflagDelegate = AddressOf Me.OnBeginGetFoBndTranbyTradeDate_Uploadedflag
            End If
            If (Me.onEndGetFoBndTranbyTradeDate_UploadedflagDelegate Is Nothing) Then
                Me.onEndGetFoBndTranbyTradeDate_UploadedflagDelegate = AddressOf Me.OnEndGetFoBndTranbyTradeDate_Uploadedflag
            End If
            If (Me.onGetFoBndTranbyTradeDate_UploadedflagCompletedDelegate Is Nothing) Then
                Me.onGetFoBndTranbyTradeDate_UploadedflagCompletedDelegate = AddressOf Me.OnGetFoBndTranbyTradeDate_UploadedflagCompleted
            End If
            ' Boxes the trade date into a one-element array, which
            ' OnBeginGetFoBndTranbyTradeDate_Uploadedflag reads back at index 0.
            Me.InvokeAsync(Me.onBeginGetFoBndTranbyTradeDate_UploadedflagDelegate, New Object() {v_dtTradeDate}, Me.onEndGetFoBndTranbyTradeDate_UploadedflagDelegate, Me.onGetFoBndTranbyTradeDate_UploadedflagCompletedDelegate, userState)
        End Sub

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateFoBndTrnbyDT(ByVal request As PelnoVik.RS_RadarReport.UpdateFoBndTrnbyDTRequest) As PelnoVik.RS_RadarReport.UpdateFoBndTrnbyDTResponse Implements PelnoVik.RS_RadarReport.IWelneRioService.UpdateFoBndTrnbyDT
            ' Synchronous interface member for UpdateFoBndTrnbyDT; it passes the request object to
            ' the channel and returns the response unchanged.
            Return MyBase.Channel.UpdateFoBndTrnbyDT(request)
        End Function
    End Class
End Namespace
