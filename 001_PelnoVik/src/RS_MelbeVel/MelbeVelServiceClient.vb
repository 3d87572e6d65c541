' Exposes the remote IMelbeVelService operations to the rest of the program as ordinary method
' calls on one client class. For most operations two members cooperate. A public method taking
' plain arguments copies them into a new request object and hands it to the Advanced member that
' implements the interface. That member passes the request to MyBase.Channel, the reply object
' comes back the same way, and the public method returns the reply's single result field, or
' nothing when it is a Sub. A smaller group of operations take plain arguments in the interface
' itself and reach the channel in one step. The class declares no fields of its own, so the
' channel and endpoint held by ClientBase are the sole shared state, and nothing here requires one
' call to come before another.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel

Namespace RS_MelbeVel
    
    ''' <summary>
    ''' This is the client for IMelbeVelService, built on the WCF ClientBase. Every call is
    ''' synchronous and blocks the calling thread until the reply arrives, the service faults, or
    ''' the binding's send timeout elapses. No exception is caught anywhere in this class, so
    ''' FaultException, CommunicationException and TimeoutException reach the caller unchanged. If
    ''' the channel enters the Faulted state the instance can make no further calls; Abort it and
    ''' build a new client. Dispose calls Close, which throws on a faulted channel and can hide the
    ''' first exception, so a Using block alone does not cover that case. DebuggerStepThrough makes
    ''' the debugger step over these bodies when stepping into a call. Arguments go out exactly as
    ''' passed: no trimming, case change, range check or rounding happens in this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class MelbeVelServiceClient
        Inherits System.ServiceModel.ClientBase(Of RS_MelbeVel.IMelbeVelService)
        Implements RS_MelbeVel.IMelbeVelService
        
        ''' <summary>
        ''' Uses the client endpoint that the application configuration file declares for this
        ''' contract. The ClientBase lookup fails at construction when it cannot settle on exactly
        ''' one such endpoint. Make any changes to Endpoint, such as binding timeouts, before the
        ''' first operation, because the first use of Channel opens the client.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the endpoint element whose name attribute equals endpointConfigurationName, so one
        ''' configuration file can hold several endpoints for the same contract. A name with no
        ''' matching element makes ClientBase throw here, not at the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Binding and behaviours still come from the named configuration element, but this string
        ''' replaces that element's address. The string must parse as an absolute URI, or
        ''' construction fails.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the string overload above, except that the caller builds the EndpointAddress,
        ''' which can also carry an identity and headers that a plain address string cannot.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file at all, because both the binding and the address come from
        ''' the arguments. This suits code that assembles the endpoint at run time.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the interface member by handing the request message straight to the channel
        ''' and returning the reply object untouched. The Advanced setting lets editors that honour
        ''' EditorBrowsable keep this message-level form out of default completion lists, which
        ''' steers callers to the plain-argument overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoEqtPositionTrn_CTM_Broker_Date_Cycle(ByVal request As RS_MelbeVel.GetFoEqtPositionTrn_CTM_Broker_Date_CycleRequest) As RS_MelbeVel.GetFoEqtPositionTrn_CTM_Broker_Date_CycleResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtPositionTrn_CTM_Broker_Date_Cycle
            ' MyBase.Channel opens the client on first use if it is not open yet, so the first
            ' operation through any member also carries the open step and any failure that comes
            ' with it.
            Return MyBase.Channel.GetFoEqtPositionTrn_CTM_Broker_Date_Cycle(request)
        End Function
        
        ''' <summary>
        ''' Fetches FoEqtPositionTrn_CTMDataTable rows for one v_sCPCode, one trade date and one
        ''' integer cycle. Each argument is stored in the request field of the same name, so
        ''' renaming a request field means updating the matching assignment below.
        ''' </summary>
        Public Function GetFoEqtPositionTrn_CTM_Broker_Date_Cycle(ByVal v_sCPCode As String, ByVal v_dtTradeDate As Date, ByVal v_iCycle As Integer) As DsProEqtFo.FoEqtPositionTrn_CTMDataTable
            ' Each call builds its own request object in a local variable, so repeated or
            ' overlapping calls never share argument state through this method.
            Dim inValue As RS_MelbeVel.GetFoEqtPositionTrn_CTM_Broker_Date_CycleRequest = New RS_MelbeVel.GetFoEqtPositionTrn_CTM_Broker_Date_CycleRequest
            inValue.v_sCPCode = v_sCPCode
            ' Date is a value type and can never be Nothing here. A caller that leaves a Date
            ' variable unset sends its default, midnight on 1 January of year 1.
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_iCycle = v_iCycle
            ' The cast to IMelbeVelService routes the call through the Advanced interface member
            ' above, whatever that member is named. The flattened overload never touches the
            ' channel directly.
            Dim retVal As RS_MelbeVel.GetFoEqtPositionTrn_CTM_Broker_Date_CycleResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtPositionTrn_CTM_Broker_Date_Cycle(inValue)
            ' If the channel ever returned Nothing instead of a reply object, this member access
            ' would raise a NullReferenceException, which differs from the communication
            ' exceptions the call itself can raise.
            Return retVal.GetFoEqtPositionTrn_CTM_Broker_Date_CycleResult
        End Function
        
        ''' <summary>
        ''' Shares its name with the public overload below and differs from it only in parameters,
        ''' so overload resolution picks this member when the argument is a
        ''' GetFoEqtPositionTrn_CTM_Broker_TradeDate_StockCodeRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoEqtPositionTrn_CTM_Broker_TradeDate_StockCode(ByVal request As RS_MelbeVel.GetFoEqtPositionTrn_CTM_Broker_TradeDate_StockCodeRequest) As RS_MelbeVel.GetFoEqtPositionTrn_CTM_Broker_TradeDate_StockCodeResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtPositionTrn_CTM_Broker_TradeDate_StockCode
            Return MyBase.Channel.GetFoEqtPositionTrn_CTM_Broker_TradeDate_StockCode(request)
        End Function
        
        ''' <summary>
        ''' Despite the CTM in its name, this returns the plain FoEqtPositionTrnDataTable, not the
        ''' FoEqtPositionTrn_CTMDataTable returned by the cycle-based call above. The two result
        ''' types are unrelated classes, so a variable of one type cannot hold the other.
        ''' </summary>
        Public Function GetFoEqtPositionTrn_CTM_Broker_TradeDate_StockCode(ByVal v_sCPCode As String, ByVal v_dtTradeDate As Date, ByVal v_sStockCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtPositionTrn_CTM_Broker_TradeDate_StockCodeRequest = New RS_MelbeVel.GetFoEqtPositionTrn_CTM_Broker_TradeDate_StockCodeRequest
            inValue.v_sCPCode = v_sCPCode
            inValue.v_dtTradeDate = v_dtTradeDate
            ' The two strings sit on either side of the date, with v_sCPCode first and
            ' v_sStockCode last. Swapping them still compiles, so callers that pass arguments by
            ' position must keep this order.
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_MelbeVel.GetFoEqtPositionTrn_CTM_Broker_TradeDate_StockCodeResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtPositionTrn_CTM_Broker_TradeDate_StockCode(inValue)
            Return retVal.GetFoEqtPositionTrn_CTM_Broker_TradeDate_StockCodeResult
        End Function
        
        ''' <summary>
        ''' The interface member for this operation takes a plain Date, so no request object is
        ''' built and there is no Advanced counterpart. The Double comes straight from the channel.
        ''' </summary>
        Public Function GetCurrentPurchaseLevel(ByVal v_dtTradeDate As Date) As Double Implements RS_MelbeVel.IMelbeVelService.GetCurrentPurchaseLevel
            Return MyBase.Channel.GetCurrentPurchaseLevel(v_dtTradeDate)
        End Function
        
        ''' <summary>
        ''' Takes no arguments and returns the channel's Double unchanged. Like
        ''' GetCurrentPurchaseLevel, it is a single step with no request wrapper.
        ''' </summary>
        Public Function GetCurrentThresholdTierAmt() As Double Implements RS_MelbeVel.IMelbeVelService.GetCurrentThresholdTierAmt
            Return MyBase.Channel.GetCurrentThresholdTierAmt
        End Function
        
        ''' <summary>
        ''' VB binds an interface member through the Implements clause, not through the method name.
        ''' Whether an Advanced member carries the interface member's own name or this prefixed form
        ''' makes no difference to code that calls through IMelbeVelService.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetFoEqtPositionMst_BrokerByStartFlag(ByVal request As RS_MelbeVel.GetFoEqtPositionMst_BrokerByStartFlagRequest) As RS_MelbeVel.GetFoEqtPositionMst_BrokerByStartFlagResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtPositionMst_BrokerByStartFlag
            Return MyBase.Channel.GetFoEqtPositionMst_BrokerByStartFlag(request)
        End Function
        
        ''' <summary>
        ''' Returns FoEqtPositionMst_BrokerDataTable, the same typed table that
        ''' UpdateEqtPositionMst_Broker accepts, so rows read here can be edited and passed to that
        ''' method. v_bStartFlag is a Boolean value, so exactly one of two filters is sent.
        ''' </summary>
        Public Function GetFoEqtPositionMst_BrokerByStartFlag(ByVal v_bStartFlag As Boolean) As DsProEqtFo.FoEqtPositionMst_BrokerDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtPositionMst_BrokerByStartFlagRequest = New RS_MelbeVel.GetFoEqtPositionMst_BrokerByStartFlagRequest
            inValue.v_bStartFlag = v_bStartFlag
            Dim retVal As RS_MelbeVel.GetFoEqtPositionMst_BrokerByStartFlagResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtPositionMst_BrokerByStartFlag(inValue)
            Return retVal.GetFoEqtPositionMst_BrokerByStartFlagResult
        End Function
        
        ''' <summary>
        ''' The public UpdateEqtPositionMst_Broker is a Sub, but the interface member still returns
        ''' a response object, which this member passes back and the public Sub then ignores.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_UpdateEqtPositionMst_Broker(ByVal request As RS_MelbeVel.UpdateEqtPositionMst_BrokerRequest) As RS_MelbeVel.UpdateEqtPositionMst_BrokerResponse Implements RS_MelbeVel.IMelbeVelService.UpdateEqtPositionMst_Broker
            Return MyBase.Channel.UpdateEqtPositionMst_Broker(request)
        End Function
        
        ''' <summary>
        ''' Sends the table as its single argument and returns nothing, so success shows only as the
        ''' absence of an exception. Nothing here calls AcceptChanges or otherwise touches the table
        ''' after sending. Its row states therefore stay as the caller left them, and a second call
        ''' sends the same pending changes again.
        ''' </summary>
        Public Sub UpdateEqtPositionMst_Broker(ByVal DT As DsProEqtFo.FoEqtPositionMst_BrokerDataTable)
            Dim inValue As RS_MelbeVel.UpdateEqtPositionMst_BrokerRequest = New RS_MelbeVel.UpdateEqtPositionMst_BrokerRequest
            inValue.DT = DT
            ' The response object returned by the interface call is discarded, so this Sub hands
            ' nothing back to its caller.
            CType(Me,RS_MelbeVel.IMelbeVelService).UpdateEqtPositionMst_Broker(inValue)
        End Sub
        
        ''' <summary>
        ''' Passes the stock-code request through unchanged. The public overload below is the form
        ''' meant for everyday use.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetBrokerViewByStockCode(ByVal request As RS_MelbeVel.GetBrokerViewByStockCodeRequest) As RS_MelbeVel.GetBrokerViewByStockCodeResponse Implements RS_MelbeVel.IMelbeVelService.GetBrokerViewByStockCode
            Return MyBase.Channel.GetBrokerViewByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Filters by one stock code, passed as v_StockCode without the s prefix that most
        ''' parameters here use, and the request field copies that spelling. Its result type,
        ''' sp_FoEqtHoldingMst_BrokerViewDataTable, is returned by no other method in this class.
        ''' </summary>
        Public Function GetBrokerViewByStockCode(ByVal v_StockCode As String) As DsProEqtFo.sp_FoEqtHoldingMst_BrokerViewDataTable
            Dim inValue As RS_MelbeVel.GetBrokerViewByStockCodeRequest = New RS_MelbeVel.GetBrokerViewByStockCodeRequest
            inValue.v_StockCode = v_StockCode
            Dim retVal As RS_MelbeVel.GetBrokerViewByStockCodeResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetBrokerViewByStockCode(inValue)
            Return retVal.GetBrokerViewByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the AutoPopulate_BrokerHolding request as is and returns the reply object,
        ''' which the public Sub below does not read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AutoPopulate_BrokerHolding(ByVal request As RS_MelbeVel.AutoPopulate_BrokerHoldingRequest) As RS_MelbeVel.AutoPopulate_BrokerHoldingResponse Implements RS_MelbeVel.IMelbeVelService.AutoPopulate_BrokerHolding
            Return MyBase.Channel.AutoPopulate_BrokerHolding(request)
        End Function
        
        ''' <summary>
        ''' The fund and stock strings come first, then the Double unit total, the Date, and the
        ''' string v_sqEventTrxId. The three strings are interchangeable to the compiler, so a call
        ''' that passes them by position must follow this order; named arguments such as
        ''' v_sFundCode:= remove that risk.
        ''' </summary>
        Public Sub AutoPopulate_BrokerHolding(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dTotalUnit As Double, ByVal v_dtTranDate As Date, ByVal v_sqEventTrxId As String)
            Dim inValue As RS_MelbeVel.AutoPopulate_BrokerHoldingRequest = New RS_MelbeVel.AutoPopulate_BrokerHoldingRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dTotalUnit = v_dTotalUnit
            inValue.v_dtTranDate = v_dtTranDate
            inValue.v_sqEventTrxId = v_sqEventTrxId
            ' No reply value is read, so this method tells the caller nothing beyond whether an
            ' exception was raised.
            CType(Me,RS_MelbeVel.IMelbeVelService).AutoPopulate_BrokerHolding(inValue)
        End Sub
        
        ''' <summary>
        ''' Hands the fund-code request to the channel and returns the reply as received.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetMelbeVelOrderByFund_View(ByVal request As RS_MelbeVel.GetMelbeVelOrderByFund_ViewRequest) As RS_MelbeVel.GetMelbeVelOrderByFund_ViewResponse Implements RS_MelbeVel.IMelbeVelService.GetMelbeVelOrderByFund_View
            Return MyBase.Channel.GetMelbeVelOrderByFund_View(request)
        End Function
        
        ''' <summary>
        ''' Returns an untyped System.Data.DataTable. Its column names and types are fixed by the
        ''' service and are not checked at compile time, so a misspelt column name in calling code
        ''' fails only at run time.
        ''' </summary>
        Public Function GetMelbeVelOrderByFund_View(ByVal v_sFundCode As String) As System.Data.DataTable
            Dim inValue As RS_MelbeVel.GetMelbeVelOrderByFund_ViewRequest = New RS_MelbeVel.GetMelbeVelOrderByFund_ViewRequest
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As RS_MelbeVel.GetMelbeVelOrderByFund_ViewResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetMelbeVelOrderByFund_View(inValue)
            Return retVal.GetMelbeVelOrderByFund_ViewResult
        End Function
        
        ''' <summary>
        ''' Passes the table-and-fund request to the channel. Because the request holds a DataTable,
        ''' the whole table is serialized into the message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetMultiStockPriceSingleFund(ByVal request As RS_MelbeVel.GetMultiStockPriceSingleFundRequest) As RS_MelbeVel.GetMultiStockPriceSingleFundResponse Implements RS_MelbeVel.IMelbeVelService.GetMultiStockPriceSingleFund
            Return MyBase.Channel.GetMultiStockPriceSingleFund(request)
        End Function
        
        ''' <summary>
        ''' Sends and receives untyped DataTables. The input table's columns must match what the
        ''' service reads, and nothing checks that before the call. fundCode is a single string sent
        ''' alongside the table.
        ''' </summary>
        Public Function GetMultiStockPriceSingleFund(ByVal v_DT As System.Data.DataTable, ByVal fundCode As String) As System.Data.DataTable
            Dim inValue As RS_MelbeVel.GetMultiStockPriceSingleFundRequest = New RS_MelbeVel.GetMultiStockPriceSingleFundRequest
            inValue.v_DT = v_DT
            inValue.fundCode = fundCode
            Dim retVal As RS_MelbeVel.GetMultiStockPriceSingleFundResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetMultiStockPriceSingleFund(inValue)
            Return retVal.GetMultiStockPriceSingleFundResult
        End Function
        
        ''' <summary>
        ''' Forwards the stock-and-fund request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSingleStockPriceSingleFund(ByVal request As RS_MelbeVel.GetSingleStockPriceSingleFundRequest) As RS_MelbeVel.GetSingleStockPriceSingleFundResponse Implements RS_MelbeVel.IMelbeVelService.GetSingleStockPriceSingleFund
            Return MyBase.Channel.GetSingleStockPriceSingleFund(request)
        End Function
        
        ''' <summary>
        ''' Returns one Double instead of a table. The argument order is stockCode then fundCode,
        ''' the reverse of GetCurrentHolding and GetFundCashAvailable. Both are strings, so a swap
        ''' compiles and shows up only in the value returned.
        ''' </summary>
        Public Function GetSingleStockPriceSingleFund(ByVal stockCode As String, ByVal fundCode As String) As Double
            Dim inValue As RS_MelbeVel.GetSingleStockPriceSingleFundRequest = New RS_MelbeVel.GetSingleStockPriceSingleFundRequest
            inValue.stockCode = stockCode
            inValue.fundCode = fundCode
            Dim retVal As RS_MelbeVel.GetSingleStockPriceSingleFundResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetSingleStockPriceSingleFund(inValue)
            Return retVal.GetSingleStockPriceSingleFundResult
        End Function
        
        ''' <summary>
        ''' Passes the alert-view request to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPriceAlertView(ByVal request As RS_MelbeVel.GetPriceAlertViewRequest) As RS_MelbeVel.GetPriceAlertViewResponse Implements RS_MelbeVel.IMelbeVelService.GetPriceAlertView
            Return MyBase.Channel.GetPriceAlertView(request)
        End Function
        
        ''' <summary>
        ''' v_bOnlyShowMyAlert and v_sUserID are both set unconditionally, so the user ID is sent
        ''' even when the Boolean is False.
        ''' </summary>
        Public Function GetPriceAlertView(ByVal v_sFundCode As String, ByVal v_bOnlyShowMyAlert As Boolean, ByVal v_sUserID As String) As DsProEqtFo.sp_GetPriceAlertViewDataTable
            Dim inValue As RS_MelbeVel.GetPriceAlertViewRequest = New RS_MelbeVel.GetPriceAlertViewRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_bOnlyShowMyAlert = v_bOnlyShowMyAlert
            inValue.v_sUserID = v_sUserID
            Dim retVal As RS_MelbeVel.GetPriceAlertViewResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetPriceAlertView(inValue)
            Return retVal.GetPriceAlertViewResult
        End Function
        
        ''' <summary>
        ''' Forwards the user-and-stock request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoEqtPriceAlertCalsavoByUserByStock(ByVal request As RS_MelbeVel.GetFoEqtPriceAlertCalsavoByUserByStockRequest) As RS_MelbeVel.GetFoEqtPriceAlertCalsavoByUserByStockResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtPriceAlertCalsavoByUserByStock
            Return MyBase.Channel.GetFoEqtPriceAlertCalsavoByUserByStock(request)
        End Function
        
        ''' <summary>
        ''' The result is the same FoEqtPriceAlertCalsavoDataTable type that UpdateFoEqtPriceAlertCalsavo
        ''' accepts, so fetched rows can be edited and sent back.
        ''' </summary>
        Public Function GetFoEqtPriceAlertCalsavoByUserByStock(ByVal v_sUserID As String, ByVal v_sStockCode As String) As DsProEqtFo.FoEqtPriceAlertCalsavoDataTable
            ' Both filters are strings, v_sUserID first and v_sStockCode second, so a call that
            ' swaps them still compiles.
            Dim inValue As RS_MelbeVel.GetFoEqtPriceAlertCalsavoByUserByStockRequest = New RS_MelbeVel.GetFoEqtPriceAlertCalsavoByUserByStockRequest
            inValue.v_sUserID = v_sUserID
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_MelbeVel.GetFoEqtPriceAlertCalsavoByUserByStockResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtPriceAlertCalsavoByUserByStock(inValue)
            Return retVal.GetFoEqtPriceAlertCalsavoByUserByStockResult
        End Function
        
        ''' <summary>
        ''' Passes the user-only request through. The name differs from the public overload, but the
        ''' Implements clause ties it to the interface member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetFoEqtPriceAlertCalsavoByUser(ByVal request As RS_MelbeVel.GetFoEqtPriceAlertCalsavoByUserRequest) As RS_MelbeVel.GetFoEqtPriceAlertCalsavoByUserResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtPriceAlertCalsavoByUser
            Return MyBase.Channel.GetFoEqtPriceAlertCalsavoByUser(request)
        End Function
        
        ''' <summary>
        ''' Filters by user alone and returns the same FoEqtPriceAlertCalsavoDataTable as the
        ''' user-and-stock lookup, so its rows also fit UpdateFoEqtPriceAlertCalsavo.
        ''' </summary>
        Public Function GetFoEqtPriceAlertCalsavoByUser(ByVal v_sUserID As String) As DsProEqtFo.FoEqtPriceAlertCalsavoDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtPriceAlertCalsavoByUserRequest = New RS_MelbeVel.GetFoEqtPriceAlertCalsavoByUserRequest
            inValue.v_sUserID = v_sUserID
            Dim retVal As RS_MelbeVel.GetFoEqtPriceAlertCalsavoByUserResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtPriceAlertCalsavoByUser(inValue)
            Return retVal.GetFoEqtPriceAlertCalsavoByUserResult
        End Function
        
        ''' <summary>
        ''' The interface member returns a response object even though the public form is a Sub, and
        ''' the object is dropped there.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_UpdateFoEqtPriceAlertCalsavo(ByVal request As RS_MelbeVel.UpdateFoEqtPriceAlertCalsavoRequest) As RS_MelbeVel.UpdateFoEqtPriceAlertCalsavoResponse Implements RS_MelbeVel.IMelbeVelService.UpdateFoEqtPriceAlertCalsavo
            Return MyBase.Channel.UpdateFoEqtPriceAlertCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Takes the table under the name v_DT and returns nothing. Rows read with
        ''' GetFoEqtPriceAlertCalsavoByUser or GetFoEqtPriceAlertCalsavoByUserByStock fit this
        ''' parameter type directly.
        ''' </summary>
        Public Sub UpdateFoEqtPriceAlertCalsavo(ByVal v_DT As DsProEqtFo.FoEqtPriceAlertCalsavoDataTable)
            Dim inValue As RS_MelbeVel.UpdateFoEqtPriceAlertCalsavoRequest = New RS_MelbeVel.UpdateFoEqtPriceAlertCalsavoRequest
            inValue.v_DT = v_DT
            ' Any failure shows up as an exception from this call, because the response object is
            ' not examined.
            CType(Me,RS_MelbeVel.IMelbeVelService).UpdateFoEqtPriceAlertCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the event-ID request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetManualByEventID(ByVal request As RS_MelbeVel.GetManualByEventIDRequest) As RS_MelbeVel.GetManualByEventIDResponse Implements RS_MelbeVel.IMelbeVelService.GetManualByEventID
            Return MyBase.Channel.GetManualByEventID(request)
        End Function
        
        ''' <summary>
        ''' Returns BoEqtEvtDeclareManualTrnDataTable from the DsProEqtBo dataset, the type that
        ''' UpdateBoEqtEvtDeclareManualTrn takes. GetManualbyExDate and GetManualbyUploadDate return
        ''' the same type, so any of the three lookups can feed an update.
        ''' </summary>
        Public Function GetManualByEventID(ByVal v_EventID As String) As DsProEqtBo.BoEqtEvtDeclareManualTrnDataTable
            Dim inValue As RS_MelbeVel.GetManualByEventIDRequest = New RS_MelbeVel.GetManualByEventIDRequest
            inValue.v_EventID = v_EventID
            Dim retVal As RS_MelbeVel.GetManualByEventIDResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetManualByEventID(inValue)
            Return retVal.GetManualByEventIDResult
        End Function
        
        ''' <summary>
        ''' Hands the ex-date request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetManualbyExDate(ByVal request As RS_MelbeVel.GetManualbyExDateRequest) As RS_MelbeVel.GetManualbyExDateResponse Implements RS_MelbeVel.IMelbeVelService.GetManualbyExDate
            Return MyBase.Channel.GetManualbyExDate(request)
        End Function
        
        ''' <summary>
        ''' Filters by one Date, sent with any time part it carries. ClearOutdatedManualEvent takes
        ''' a Date under the same name, v_ExDate, but sends it without a request object.
        ''' </summary>
        Public Function GetManualbyExDate(ByVal v_ExDate As Date) As DsProEqtBo.BoEqtEvtDeclareManualTrnDataTable
            Dim inValue As RS_MelbeVel.GetManualbyExDateRequest = New RS_MelbeVel.GetManualbyExDateRequest
            inValue.v_ExDate = v_ExDate
            Dim retVal As RS_MelbeVel.GetManualbyExDateResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetManualbyExDate(inValue)
            Return retVal.GetManualbyExDateResult
        End Function
        
        ''' <summary>
        ''' Forwards the upload-date request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetManualbyUploadDate(ByVal request As RS_MelbeVel.GetManualbyUploadDateRequest) As RS_MelbeVel.GetManualbyUploadDateResponse Implements RS_MelbeVel.IMelbeVelService.GetManualbyUploadDate
            Return MyBase.Channel.GetManualbyUploadDate(request)
        End Function
        
        ''' <summary>
        ''' Has the same shape as GetManualbyExDate but filters on an upload date. Both take a
        ''' single Date, so a call to the wrong one compiles and quietly applies the other filter.
        ''' </summary>
        Public Function GetManualbyUploadDate(ByVal v_UploadDate As Date) As DsProEqtBo.BoEqtEvtDeclareManualTrnDataTable
            Dim inValue As RS_MelbeVel.GetManualbyUploadDateRequest = New RS_MelbeVel.GetManualbyUploadDateRequest
            inValue.v_UploadDate = v_UploadDate
            Dim retVal As RS_MelbeVel.GetManualbyUploadDateResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetManualbyUploadDate(inValue)
            Return retVal.GetManualbyUploadDateResult
        End Function
        
        ''' <summary>
        ''' Returns the update reply object, which the public Sub below discards.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_UpdateBoEqtEvtDeclareManualTrn(ByVal request As RS_MelbeVel.UpdateBoEqtEvtDeclareManualTrnRequest) As RS_MelbeVel.UpdateBoEqtEvtDeclareManualTrnResponse Implements RS_MelbeVel.IMelbeVelService.UpdateBoEqtEvtDeclareManualTrn
            Return MyBase.Channel.UpdateBoEqtEvtDeclareManualTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends a BoEqtEvtDeclareManualTrnDataTable and returns nothing. Failures arrive only as
        ''' exceptions from the channel.
        ''' </summary>
        Public Sub UpdateBoEqtEvtDeclareManualTrn(ByVal v_DT As DsProEqtBo.BoEqtEvtDeclareManualTrnDataTable)
            Dim inValue As RS_MelbeVel.UpdateBoEqtEvtDeclareManualTrnRequest = New RS_MelbeVel.UpdateBoEqtEvtDeclareManualTrnRequest
            inValue.v_DT = v_DT
            CType(Me,RS_MelbeVel.IMelbeVelService).UpdateBoEqtEvtDeclareManualTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Passes the delete request to the channel and returns its reply, which the public Sub
        ''' ignores.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_DeleteManualEventByEvtID(ByVal request As RS_MelbeVel.DeleteManualEventByEvtIDRequest) As RS_MelbeVel.DeleteManualEventByEvtIDResponse Implements RS_MelbeVel.IMelbeVelService.DeleteManualEventByEvtID
            Return MyBase.Channel.DeleteManualEventByEvtID(request)
        End Function
        
        ''' <summary>
        ''' Deletes by one event ID string. GetManualByEventID takes the same kind of value under
        ''' the name v_EventID, so a row can be looked up and then removed with the same string.
        ''' </summary>
        Public Sub DeleteManualEventByEvtID(ByVal v_sEventID As String)
            Dim inValue As RS_MelbeVel.DeleteManualEventByEvtIDRequest = New RS_MelbeVel.DeleteManualEventByEvtIDRequest
            inValue.v_sEventID = v_sEventID
            ' A delete that matches nothing looks the same to the caller as one that removed rows,
            ' because no reply value is read.
            CType(Me,RS_MelbeVel.IMelbeVelService).DeleteManualEventByEvtID(inValue)
        End Sub
        
        ''' <summary>
        ''' A direct interface member with a plain Date argument. No request object is built and no
        ''' value comes back.
        ''' </summary>
        Public Sub ClearOutdatedManualEvent(ByVal v_ExDate As Date) Implements RS_MelbeVel.IMelbeVelService.ClearOutdatedManualEvent
            MyBase.Channel.ClearOutdatedManualEvent(v_ExDate)
        End Sub
        
        ''' <summary>
        ''' Forwards the import request, including the incoming v_ErrMsg text, and returns the reply
        ''' holding both the Boolean and the outgoing message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_ImportManualEventDec(ByVal request As RS_MelbeVel.ImportManualEventDecRequest) As RS_MelbeVel.ImportManualEventDecResponse Implements RS_MelbeVel.IMelbeVelService.ImportManualEventDec
            Return MyBase.Channel.ImportManualEventDec(request)
        End Function
        
        ''' <summary>
        ''' v_ErrMsg is ByRef and works in both directions. Its current value goes into the request,
        ''' and the response's v_ErrMsg then overwrites it. A variable holding "old" before the call
        ''' ends up holding whatever text the reply carries, even when the result is True. If the
        ''' call throws, the overwrite is never reached, and the variable still holds "old".
        ''' </summary>
        Public Function ImportManualEventDec(ByRef v_ErrMsg As String) As Boolean
            Dim inValue As RS_MelbeVel.ImportManualEventDecRequest = New RS_MelbeVel.ImportManualEventDecRequest
            ' The incoming text is sent to the service as well, so clear the variable first if
            ' stale text should not travel out.
            inValue.v_ErrMsg = v_ErrMsg
            Dim retVal As RS_MelbeVel.ImportManualEventDecResponse = CType(Me,RS_MelbeVel.IMelbeVelService).ImportManualEventDec(inValue)
            ' This assignment runs after the call returns and before the Boolean is read. Moving
            ' it below the Return would leave the caller's variable unchanged.
            v_ErrMsg = retVal.v_ErrMsg
            Return retVal.ImportManualEventDecResult
        End Function
        
        ''' <summary>
        ''' Passes the approval request to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoEqtPositionTrnForTranApproval(ByVal request As RS_MelbeVel.GetFoEqtPositionTrnForTranApprovalRequest) As RS_MelbeVel.GetFoEqtPositionTrnForTranApprovalResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtPositionTrnForTranApproval
            Return MyBase.Channel.GetFoEqtPositionTrnForTranApproval(request)
        End Function
        
        ''' <summary>
        ''' Takes the v_sCAClass string, then the trade Date. It returns FoEqtPositionTrnDataTable,
        ''' the type UpdateFoEqtPositionTrn accepts.
        ''' </summary>
        Public Function GetFoEqtPositionTrnForTranApproval(ByVal v_sCAClass As String, ByVal v_dtTradeDate As Date) As DsProEqtFo.FoEqtPositionTrnDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtPositionTrnForTranApprovalRequest = New RS_MelbeVel.GetFoEqtPositionTrnForTranApprovalRequest
            inValue.v_sCAClass = v_sCAClass
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As RS_MelbeVel.GetFoEqtPositionTrnForTranApprovalResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtPositionTrnForTranApproval(inValue)
            Return retVal.GetFoEqtPositionTrnForTranApprovalResult
        End Function
        
        ''' <summary>
        ''' Forwards the export request. The prefixed name binds through the Implements clause.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetBloombergExport(ByVal request As RS_MelbeVel.GetBloombergExportRequest) As RS_MelbeVel.GetBloombergExportResponse Implements RS_MelbeVel.IMelbeVelService.GetBloombergExport
            Return MyBase.Channel.GetBloombergExport(request)
        End Function
        
        ''' <summary>
        ''' Returns BloombergOrderExportDataTable rows for one stock code. This method only reads
        ''' them, and writing them anywhere is up to the caller.
        ''' </summary>
        Public Function GetBloombergExport(ByVal v_sStockCode As String) As DsProEqtFo.BloombergOrderExportDataTable
            Dim inValue As RS_MelbeVel.GetBloombergExportRequest = New RS_MelbeVel.GetBloombergExportRequest
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_MelbeVel.GetBloombergExportResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetBloombergExport(inValue)
            Return retVal.GetBloombergExportResult
        End Function
        
        ''' <summary>
        ''' Hands the history-by-ID request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetFoEqtPositionTrnHstByqStkTrnID(ByVal request As RS_MelbeVel.GetFoEqtPositionTrnHstByqStkTrnIDRequest) As RS_MelbeVel.GetFoEqtPositionTrnHstByqStkTrnIDResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtPositionTrnHstByqStkTrnID
            Return MyBase.Channel.GetFoEqtPositionTrnHstByqStkTrnID(request)
        End Function
        
        ''' <summary>
        ''' Takes one v_sqStkTrnID string and returns FoEqtPositionTrnHstDataTable, the type
        ''' UpdateFoEqtPositionTrnHst accepts. GetFoEqtPositionTrnByqStkTrnID takes the same kind of
        ''' ID but returns the non-history FoEqtPositionTrnDataTable.
        ''' </summary>
        Public Function GetFoEqtPositionTrnHstByqStkTrnID(ByVal v_sqStkTrnID As String) As DsProEqtFo.FoEqtPositionTrnHstDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtPositionTrnHstByqStkTrnIDRequest = New RS_MelbeVel.GetFoEqtPositionTrnHstByqStkTrnIDRequest
            inValue.v_sqStkTrnID = v_sqStkTrnID
            Dim retVal As RS_MelbeVel.GetFoEqtPositionTrnHstByqStkTrnIDResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtPositionTrnHstByqStkTrnID(inValue)
            Return retVal.GetFoEqtPositionTrnHstByqStkTrnIDResult
        End Function
        
        ''' <summary>
        ''' Passes the order-group history request through unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoEqtPositionTrnHstByOrdGrpID_OmnibusFundGrpCode(ByVal request As RS_MelbeVel.GetFoEqtPositionTrnHstByOrdGrpID_OmnibusFundGrpCodeRequest) As RS_MelbeVel.GetFoEqtPositionTrnHstByOrdGrpID_OmnibusFundGrpCodeResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtPositionTrnHstByOrdGrpID_OmnibusFundGrpCode
            Return MyBase.Channel.GetFoEqtPositionTrnHstByOrdGrpID_OmnibusFundGrpCode(request)
        End Function
        
        ''' <summary>
        ''' Takes two strings, the order group ID first and the omnibus fund group code second.
        ''' GetFoEqtPositionTrnByOrdGrpID_OmnibusFundGrpCode takes the same pair in the same order
        ''' but returns FoEqtPositionTrnDataTable instead of the history type.
        ''' </summary>
        Public Function GetFoEqtPositionTrnHstByOrdGrpID_OmnibusFundGrpCode(ByVal v_sOrderGrpID As String, ByVal v_sOmnibusFundGrpCode As String) As DsProEqtFo.FoEqtPositionTrnHstDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtPositionTrnHstByOrdGrpID_OmnibusFundGrpCodeRequest = New RS_MelbeVel.GetFoEqtPositionTrnHstByOrdGrpID_OmnibusFundGrpCodeRequest
            inValue.v_sOrderGrpID = v_sOrderGrpID
            inValue.v_sOmnibusFundGrpCode = v_sOmnibusFundGrpCode
            Dim retVal As RS_MelbeVel.GetFoEqtPositionTrnHstByOrdGrpID_OmnibusFundGrpCodeResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtPositionTrnHstByOrdGrpID_OmnibusFundGrpCode(inValue)
            Return retVal.GetFoEqtPositionTrnHstByOrdGrpID_OmnibusFundGrpCodeResult
        End Function
        
        ''' <summary>
        ''' Returns the update reply to the public Sub, which drops it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_UpdateFoEqtPositionTrnHst(ByVal request As RS_MelbeVel.UpdateFoEqtPositionTrnHstRequest) As RS_MelbeVel.UpdateFoEqtPositionTrnHstResponse Implements RS_MelbeVel.IMelbeVelService.UpdateFoEqtPositionTrnHst
            Return MyBase.Channel.UpdateFoEqtPositionTrnHst(request)
        End Function
        
        ''' <summary>
        ''' Sends history rows. Either history getter above returns this exact table type, so their
        ''' output can be edited and passed here.
        ''' </summary>
        Public Sub UpdateFoEqtPositionTrnHst(ByVal v_DT As DsProEqtFo.FoEqtPositionTrnHstDataTable)
            Dim inValue As RS_MelbeVel.UpdateFoEqtPositionTrnHstRequest = New RS_MelbeVel.UpdateFoEqtPositionTrnHstRequest
            inValue.v_DT = v_DT
            CType(Me,RS_MelbeVel.IMelbeVelService).UpdateFoEqtPositionTrnHst(inValue)
        End Sub
        
        ''' <summary>
        ''' Takes nothing and returns the channel's Boolean directly. This method puts no meaning of
        ''' its own on True or False.
        ''' </summary>
        Public Function GenerateStrategyOrder() As Boolean Implements RS_MelbeVel.IMelbeVelService.GenerateStrategyOrder
            Return MyBase.Channel.GenerateStrategyOrder
        End Function
        
        ''' <summary>
        ''' Forwards the sell-order request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GenerateAdhocSellOrder(ByVal request As RS_MelbeVel.GenerateAdhocSellOrderRequest) As RS_MelbeVel.GenerateAdhocSellOrderResponse Implements RS_MelbeVel.IMelbeVelService.GenerateAdhocSellOrder
            Return MyBase.Channel.GenerateAdhocSellOrder(request)
        End Function
        
        ''' <summary>
        ''' v_dTotalUnit and v_dRatio are adjacent Doubles, so swapping them compiles.
        ''' v_sStrategyList is one string, and any list format inside it passes through untouched.
        ''' </summary>
        Public Function GenerateAdhocSellOrder(ByVal v_sStrategyList As String, ByVal v_sStockCode As String, ByVal v_dTotalUnit As Double, ByVal v_dRatio As Double) As Boolean
            Dim inValue As RS_MelbeVel.GenerateAdhocSellOrderRequest = New RS_MelbeVel.GenerateAdhocSellOrderRequest
            inValue.v_sStrategyList = v_sStrategyList
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dTotalUnit = v_dTotalUnit
            inValue.v_dRatio = v_dRatio
            Dim retVal As RS_MelbeVel.GenerateAdhocSellOrderResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GenerateAdhocSellOrder(inValue)
            Return retVal.GenerateAdhocSellOrderResult
        End Function
        
        ''' <summary>
        ''' Hands the fund-list request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GenFundListWithCashAvailable(ByVal request As RS_MelbeVel.GenFundListWithCashAvailableRequest) As RS_MelbeVel.GenFundListWithCashAvailableResponse Implements RS_MelbeVel.IMelbeVelService.GenFundListWithCashAvailable
            Return MyBase.Channel.GenFundListWithCashAvailable(request)
        End Function
        
        ''' <summary>
        ''' Returns GenFundListWithCashAvailableDataTable, the exact type that GenerateAdhocBuyOrder
        ''' takes as v_DT, so this result can be passed straight into that call. The second
        ''' parameter is named v_sStock, not v_sStockCode.
        ''' </summary>
        Public Function GenFundListWithCashAvailable(ByVal v_sStrategyList As String, ByVal v_sStock As String) As DsProEqtFo.GenFundListWithCashAvailableDataTable
            Dim inValue As RS_MelbeVel.GenFundListWithCashAvailableRequest = New RS_MelbeVel.GenFundListWithCashAvailableRequest
            inValue.v_sStrategyList = v_sStrategyList
            inValue.v_sStock = v_sStock
            Dim retVal As RS_MelbeVel.GenFundListWithCashAvailableResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GenFundListWithCashAvailable(inValue)
            Return retVal.GenFundListWithCashAvailableResult
        End Function
        
        ''' <summary>
        ''' Passes the cash request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFundCashAvailable(ByVal request As RS_MelbeVel.GetFundCashAvailableRequest) As RS_MelbeVel.GetFundCashAvailableResponse Implements RS_MelbeVel.IMelbeVelService.GetFundCashAvailable
            Return MyBase.Channel.GetFundCashAvailable(request)
        End Function
        
        ''' <summary>
        ''' Takes the fund code, then the stock code, both strings. The Double comes from the
        ''' reply's result field.
        ''' </summary>
        Public Function GetFundCashAvailable(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Double
            Dim inValue As RS_MelbeVel.GetFundCashAvailableRequest = New RS_MelbeVel.GetFundCashAvailableRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_MelbeVel.GetFundCashAvailableResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFundCashAvailable(inValue)
            Return retVal.GetFundCashAvailableResult
        End Function
        
        ''' <summary>
        ''' Forwards the summary request, which has no filter fields.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPoolOrderSummary(ByVal request As RS_MelbeVel.GetPoolOrderSummaryRequest) As RS_MelbeVel.GetPoolOrderSummaryResponse Implements RS_MelbeVel.IMelbeVelService.GetPoolOrderSummary
            Return MyBase.Channel.GetPoolOrderSummary(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments, but an empty GetPoolOrderSummaryRequest is still built and sent,
        ''' because the interface member is declared with a request parameter.
        ''' </summary>
        Public Function GetPoolOrderSummary() As DsProEqtFo.PoolOrderSummaryDataTable
            Dim inValue As RS_MelbeVel.GetPoolOrderSummaryRequest = New RS_MelbeVel.GetPoolOrderSummaryRequest
            Dim retVal As RS_MelbeVel.GetPoolOrderSummaryResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetPoolOrderSummary(inValue)
            Return retVal.GetPoolOrderSummaryResult
        End Function
        
        ''' <summary>
        ''' Forwards the full-withdrawal request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GenerateFullWithdrawalOrders(ByVal request As RS_MelbeVel.GenerateFullWithdrawalOrdersRequest) As RS_MelbeVel.GenerateFullWithdrawalOrdersResponse Implements RS_MelbeVel.IMelbeVelService.GenerateFullWithdrawalOrders
            Return MyBase.Channel.GenerateFullWithdrawalOrders(request)
        End Function
        
        ''' <summary>
        ''' Returns a Boolean for one fund code. The partial form below also takes a stock code, and
        ''' neither takes a quantity.
        ''' </summary>
        Public Function GenerateFullWithdrawalOrders(ByVal v_sFundCode As String) As Boolean
            Dim inValue As RS_MelbeVel.GenerateFullWithdrawalOrdersRequest = New RS_MelbeVel.GenerateFullWithdrawalOrdersRequest
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As RS_MelbeVel.GenerateFullWithdrawalOrdersResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GenerateFullWithdrawalOrders(inValue)
            Return retVal.GenerateFullWithdrawalOrdersResult
        End Function
        
        ''' <summary>
        ''' Hands the holding request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetMstEqtHoldingByFund(ByVal request As RS_MelbeVel.GetMstEqtHoldingByFundRequest) As RS_MelbeVel.GetMstEqtHoldingByFundResponse Implements RS_MelbeVel.IMelbeVelService.GetMstEqtHoldingByFund
            Return MyBase.Channel.GetMstEqtHoldingByFund(request)
        End Function
        
        ''' <summary>
        ''' Returns LorvoVexPositionMstHstDataTable from DsProGenBo, not from DsProEqtFo as most
        ''' calls here do, so tables typed from DsProEqtFo cannot hold this result.
        ''' </summary>
        Public Function GetMstEqtHoldingByFund(ByVal v_sFundCode As String) As DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As RS_MelbeVel.GetMstEqtHoldingByFundRequest = New RS_MelbeVel.GetMstEqtHoldingByFundRequest
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As RS_MelbeVel.GetMstEqtHoldingByFundResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetMstEqtHoldingByFund(inValue)
            Return retVal.GetMstEqtHoldingByFundResult
        End Function
        
        ''' <summary>
        ''' Passes the partial-withdrawal request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GeneratePartialWithdrawalOrders(ByVal request As RS_MelbeVel.GeneratePartialWithdrawalOrdersRequest) As RS_MelbeVel.GeneratePartialWithdrawalOrdersResponse Implements RS_MelbeVel.IMelbeVelService.GeneratePartialWithdrawalOrders
            Return MyBase.Channel.GeneratePartialWithdrawalOrders(request)
        End Function
        
        ''' <summary>
        ''' Takes the fund code, then the stock code, in the same order as GetFundCashAvailable. The
        ''' reply carries one Boolean.
        ''' </summary>
        Public Function GeneratePartialWithdrawalOrders(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Boolean
            Dim inValue As RS_MelbeVel.GeneratePartialWithdrawalOrdersRequest = New RS_MelbeVel.GeneratePartialWithdrawalOrdersRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_MelbeVel.GeneratePartialWithdrawalOrdersResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GeneratePartialWithdrawalOrders(inValue)
            Return retVal.GeneratePartialWithdrawalOrdersResult
        End Function
        
        ''' <summary>
        ''' Forwards the rebalancing view request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetRebalancingMasterView(ByVal request As RS_MelbeVel.GetRebalancingMasterViewRequest) As RS_MelbeVel.GetRebalancingMasterViewResponse Implements RS_MelbeVel.IMelbeVelService.GetRebalancingMasterView
            Return MyBase.Channel.GetRebalancingMasterView(request)
        End Function
        
        ''' <summary>
        ''' Takes one fund code and returns RebalancingMasterViewDataTable.
        ''' </summary>
        Public Function GetRebalancingMasterView(ByVal v_sFundCode As String) As DsProEqtFo.RebalancingMasterViewDataTable
            Dim inValue As RS_MelbeVel.GetRebalancingMasterViewRequest = New RS_MelbeVel.GetRebalancingMasterViewRequest
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As RS_MelbeVel.GetRebalancingMasterViewResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetRebalancingMasterView(inValue)
            Return retVal.GetRebalancingMasterViewResult
        End Function
        
        ''' <summary>
        ''' Goes straight to the channel with no arguments. Nothing in this class makes a call to
        ''' this check a condition for DeleteStrategyOrders.
        ''' </summary>
        Public Function CheckExistStrategyOrder() As Boolean Implements RS_MelbeVel.IMelbeVelService.CheckExistStrategyOrder
            Return MyBase.Channel.CheckExistStrategyOrder
        End Function
        
        ''' <summary>
        ''' Takes no arguments, so there is no fund or date to narrow what the service deletes, and
        ''' no reply value reaches the caller.
        ''' </summary>
        Public Sub DeleteStrategyOrders() Implements RS_MelbeVel.IMelbeVelService.DeleteStrategyOrders
            MyBase.Channel.DeleteStrategyOrders()
        End Sub
        
        ''' <summary>
        ''' Passes the rebalance check through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_CheckExistRebalanceOrder(ByVal request As RS_MelbeVel.CheckExistRebalanceOrderRequest) As RS_MelbeVel.CheckExistRebalanceOrderResponse Implements RS_MelbeVel.IMelbeVelService.CheckExistRebalanceOrder
            Return MyBase.Channel.CheckExistRebalanceOrder(request)
        End Function
        
        ''' <summary>
        ''' CheckExistRebalanceOrder and DeleteRebalanceOrders take the same fund code string. The
        ''' client does not link them, so a check followed by a delete makes two separate round
        ''' trips, and the client holds nothing between them.
        ''' </summary>
        Public Function CheckExistRebalanceOrder(ByVal v_sFundCode As String) As Boolean
            Dim inValue As RS_MelbeVel.CheckExistRebalanceOrderRequest = New RS_MelbeVel.CheckExistRebalanceOrderRequest
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As RS_MelbeVel.CheckExistRebalanceOrderResponse = CType(Me,RS_MelbeVel.IMelbeVelService).CheckExistRebalanceOrder(inValue)
            Return retVal.CheckExistRebalanceOrderResult
        End Function
        
        ''' <summary>
        ''' Returns an Integer count directly from the channel, with no request wrapper.
        ''' </summary>
        Public Function CheckPendingPoolAllocationCount() As Integer Implements RS_MelbeVel.IMelbeVelService.CheckPendingPoolAllocationCount
            Return MyBase.Channel.CheckPendingPoolAllocationCount
        End Function
        
        ''' <summary>
        ''' Returns the delete reply, which the public Sub discards.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_DeleteRebalanceOrders(ByVal request As RS_MelbeVel.DeleteRebalanceOrdersRequest) As RS_MelbeVel.DeleteRebalanceOrdersResponse Implements RS_MelbeVel.IMelbeVelService.DeleteRebalanceOrders
            Return MyBase.Channel.DeleteRebalanceOrders(request)
        End Function
        
        ''' <summary>
        ''' Deletes by fund code and returns nothing, so a fund with nothing to delete gives the
        ''' same outcome as one with orders removed.
        ''' </summary>
        Public Sub DeleteRebalanceOrders(ByVal v_sFundCode As String)
            Dim inValue As RS_MelbeVel.DeleteRebalanceOrdersRequest = New RS_MelbeVel.DeleteRebalanceOrdersRequest
            inValue.v_sFundCode = v_sFundCode
            CType(Me,RS_MelbeVel.IMelbeVelService).DeleteRebalanceOrders(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the withdrawal check unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_CheckExistWithdrawalOrder(ByVal request As RS_MelbeVel.CheckExistWithdrawalOrderRequest) As RS_MelbeVel.CheckExistWithdrawalOrderResponse Implements RS_MelbeVel.IMelbeVelService.CheckExistWithdrawalOrder
            Return MyBase.Channel.CheckExistWithdrawalOrder(request)
        End Function
        
        ''' <summary>
        ''' Follows the same check-then-delete pattern as the rebalance pair, keyed by one fund code
        ''' string, with no link kept between the two calls.
        ''' </summary>
        Public Function CheckExistWithdrawalOrder(ByVal v_sFundCode As String) As Boolean
            Dim inValue As RS_MelbeVel.CheckExistWithdrawalOrderRequest = New RS_MelbeVel.CheckExistWithdrawalOrderRequest
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As RS_MelbeVel.CheckExistWithdrawalOrderResponse = CType(Me,RS_MelbeVel.IMelbeVelService).CheckExistWithdrawalOrder(inValue)
            Return retVal.CheckExistWithdrawalOrderResult
        End Function
        
        ''' <summary>
        ''' Returns the reply to the public Sub, which ignores it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_DeleteWithdrawalOrders(ByVal request As RS_MelbeVel.DeleteWithdrawalOrdersRequest) As RS_MelbeVel.DeleteWithdrawalOrdersResponse Implements RS_MelbeVel.IMelbeVelService.DeleteWithdrawalOrders
            Return MyBase.Channel.DeleteWithdrawalOrders(request)
        End Function
        
        ''' <summary>
        ''' Deletes withdrawal orders for one fund code. Any failure surfaces as an exception, and
        ''' no count comes back.
        ''' </summary>
        Public Sub DeleteWithdrawalOrders(ByVal v_sFundCode As String)
            Dim inValue As RS_MelbeVel.DeleteWithdrawalOrdersRequest = New RS_MelbeVel.DeleteWithdrawalOrdersRequest
            inValue.v_sFundCode = v_sFundCode
            CType(Me,RS_MelbeVel.IMelbeVelService).DeleteWithdrawalOrders(inValue)
        End Sub
        
        ''' <summary>
        ''' Hands the order-list request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetRTCOrderList(ByVal request As RS_MelbeVel.GetRTCOrderListRequest) As RS_MelbeVel.GetRTCOrderListResponse Implements RS_MelbeVel.IMelbeVelService.GetRTCOrderList
            Return MyBase.Channel.GetRTCOrderList(request)
        End Function
        
        ''' <summary>
        ''' Takes one stock code and returns RTCOrderListDataTable.
        ''' </summary>
        Public Function GetRTCOrderList(ByVal v_sStockCode As String) As DsProEqtFo.RTCOrderListDataTable
            Dim inValue As RS_MelbeVel.GetRTCOrderListRequest = New RS_MelbeVel.GetRTCOrderListRequest
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_MelbeVel.GetRTCOrderListResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetRTCOrderList(inValue)
            Return retVal.GetRTCOrderListResult
        End Function
        
        ''' <summary>
        ''' Forwards the pool fund view request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetPoolRTCFundView(ByVal request As RS_MelbeVel.GetPoolRTCFundViewRequest) As RS_MelbeVel.GetPoolRTCFundViewResponse Implements RS_MelbeVel.IMelbeVelService.GetPoolRTCFundView
            Return MyBase.Channel.GetPoolRTCFundView(request)
        End Function
        
        ''' <summary>
        ''' Takes one fund code and returns PoolRTCFundViewDataTable.
        ''' </summary>
        Public Function GetPoolRTCFundView(ByVal v_sFundCode As String) As DsProEqtFo.PoolRTCFundViewDataTable
            Dim inValue As RS_MelbeVel.GetPoolRTCFundViewRequest = New RS_MelbeVel.GetPoolRTCFundViewRequest
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As RS_MelbeVel.GetPoolRTCFundViewResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetPoolRTCFundView(inValue)
            Return retVal.GetPoolRTCFundViewResult
        End Function
        
        ''' <summary>
        ''' Passes the strategy request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetFundStrategy(ByVal request As RS_MelbeVel.GetFundStrategyRequest) As RS_MelbeVel.GetFundStrategyResponse Implements RS_MelbeVel.IMelbeVelService.GetFundStrategy
            Return MyBase.Channel.GetFundStrategy(request)
        End Function
        
        ''' <summary>
        ''' Returns a single String taken from the reply's result field. The content of that string
        ''' comes from the service.
        ''' </summary>
        Public Function GetFundStrategy(ByVal v_sFundCode As String) As String
            Dim inValue As RS_MelbeVel.GetFundStrategyRequest = New RS_MelbeVel.GetFundStrategyRequest
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As RS_MelbeVel.GetFundStrategyResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFundStrategy(inValue)
            Return retVal.GetFundStrategyResult
        End Function
        
        ''' <summary>
        ''' Forwards the nine-field listing request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPoolFundCashAvailableListing(ByVal request As RS_MelbeVel.GetPoolFundCashAvailableListingRequest) As RS_MelbeVel.GetPoolFundCashAvailableListingResponse Implements RS_MelbeVel.IMelbeVelService.GetPoolFundCashAvailableListing
            Return MyBase.Channel.GetPoolFundCashAvailableListing(request)
        End Function
        
        ''' <summary>
        ''' Sends nine values: the fund code, then six Doubles in the order allocation percent,
        ''' total quantity, price, total expenses, exchange rate and net proceed, then the strings
        ''' v_sSubPoolList and v_sSubPoolQuantity. With six Doubles in a row, a positional mix-up
        ''' such as price and exchange rate compiles; named arguments like v_dPrice:= prevent that.
        ''' </summary>
        Public Function GetPoolFundCashAvailableListing(ByVal v_sFundCode As String, ByVal v_dAlloPct As Double, ByVal v_dTotalQuantity As Double, ByVal v_dPrice As Double, ByVal v_dTotalExpenses As Double, ByVal v_dExchangeRate As Double, ByVal v_dNetProceed As Double, ByVal v_sSubPoolList As String, ByVal v_sSubPoolQuantity As String) As DsProEqtFo.PoolFundCashAvailable_ListingDataTable
            Dim inValue As RS_MelbeVel.GetPoolFundCashAvailableListingRequest = New RS_MelbeVel.GetPoolFundCashAvailableListingRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dAlloPct = v_dAlloPct
            inValue.v_dTotalQuantity = v_dTotalQuantity
            inValue.v_dPrice = v_dPrice
            inValue.v_dTotalExpenses = v_dTotalExpenses
            inValue.v_dExchangeRate = v_dExchangeRate
            inValue.v_dNetProceed = v_dNetProceed
            inValue.v_sSubPoolList = v_sSubPoolList
            ' v_sSubPoolQuantity is a String even though it names a quantity, so the caller
            ' formats any numbers into it. This method does no conversion.
            inValue.v_sSubPoolQuantity = v_sSubPoolQuantity
            Dim retVal As RS_MelbeVel.GetPoolFundCashAvailableListingResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetPoolFundCashAvailableListing(inValue)
            Return retVal.GetPoolFundCashAvailableListingResult
        End Function
        
        ''' <summary>
        ''' Passes the sell listing request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPoolFundCashAvailableListing_Sell(ByVal request As RS_MelbeVel.GetPoolFundCashAvailableListing_SellRequest) As RS_MelbeVel.GetPoolFundCashAvailableListing_SellResponse Implements RS_MelbeVel.IMelbeVelService.GetPoolFundCashAvailableListing_Sell
            Return MyBase.Channel.GetPoolFundCashAvailableListing_Sell(request)
        End Function
        
        ''' <summary>
        ''' Takes the same values as the buy listing plus v_sStockCode, which sits between
        ''' v_dTotalExpenses and v_dExchangeRate. Putting it anywhere else still compiles under
        ''' Option Strict Off. A Double in the String slot becomes text such as "4.25", while a
        ''' String in a Double slot fails only at run time unless it parses as a number.
        ''' </summary>
        Public Function GetPoolFundCashAvailableListing_Sell(ByVal v_sFundCode As String, ByVal v_dAlloPct As Double, ByVal v_dTotalQuantity As Double, ByVal v_dPrice As Double, ByVal v_dTotalExpenses As Double, ByVal v_sStockCode As String, ByVal v_dExchangeRate As Double, ByVal v_dNetProceed As Double, ByVal v_sSubPoolList As String, ByVal v_sSubPoolQuantity As String) As DsProEqtFo.PoolFundCashAvailable_Listing_SellDataTable
            Dim inValue As RS_MelbeVel.GetPoolFundCashAvailableListing_SellRequest = New RS_MelbeVel.GetPoolFundCashAvailableListing_SellRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dAlloPct = v_dAlloPct
            inValue.v_dTotalQuantity = v_dTotalQuantity
            inValue.v_dPrice = v_dPrice
            inValue.v_dTotalExpenses = v_dTotalExpenses
            ' The stock code is the only field this request has that the buy listing request
            ' lacks. The other nine assignments match that method's.
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dExchangeRate = v_dExchangeRate
            inValue.v_dNetProceed = v_dNetProceed
            inValue.v_sSubPoolList = v_sSubPoolList
            inValue.v_sSubPoolQuantity = v_sSubPoolQuantity
            Dim retVal As RS_MelbeVel.GetPoolFundCashAvailableListing_SellResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetPoolFundCashAvailableListing_Sell(inValue)
            Return retVal.GetPoolFundCashAvailableListing_SellResult
        End Function
        
        ''' <summary>
        ''' Forwards the holding summary request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetRTCHoldingSummary(ByVal request As RS_MelbeVel.GetRTCHoldingSummaryRequest) As RS_MelbeVel.GetRTCHoldingSummaryResponse Implements RS_MelbeVel.IMelbeVelService.GetRTCHoldingSummary
            Return MyBase.Channel.GetRTCHoldingSummary(request)
        End Function
        
        ''' <summary>
        ''' Takes the strategy list first and the fund code second. Both are strings, so keep the
        ''' order.
        ''' </summary>
        Public Function GetRTCHoldingSummary(ByVal v_sStrategyList As String, ByVal v_sFundCode As String) As DsProEqtFo.GetRTCHoldingSummaryDataTable
            Dim inValue As RS_MelbeVel.GetRTCHoldingSummaryRequest = New RS_MelbeVel.GetRTCHoldingSummaryRequest
            inValue.v_sStrategyList = v_sStrategyList
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As RS_MelbeVel.GetRTCHoldingSummaryResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetRTCHoldingSummary(inValue)
            Return retVal.GetRTCHoldingSummaryResult
        End Function
        
        ''' <summary>
        ''' Passes the buy-order request, table included, to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GenerateAdhocBuyOrder(ByVal request As RS_MelbeVel.GenerateAdhocBuyOrderRequest) As RS_MelbeVel.GenerateAdhocBuyOrderResponse Implements RS_MelbeVel.IMelbeVelService.GenerateAdhocBuyOrder
            Return MyBase.Channel.GenerateAdhocBuyOrder(request)
        End Function
        
        ''' <summary>
        ''' Takes the typed table from GenFundListWithCashAvailable, a stock code, and three
        ''' Doubles: order quantity, ratio and order price, in that order. A swap among the three
        ''' compiles.
        ''' </summary>
        Public Function GenerateAdhocBuyOrder(ByVal v_DT As DsProEqtFo.GenFundListWithCashAvailableDataTable, ByVal v_sStockCode As String, ByVal v_dOrderQty As Double, ByVal v_dRatio As Double, ByVal v_dOrderPrice As Double) As Boolean
            Dim inValue As RS_MelbeVel.GenerateAdhocBuyOrderRequest = New RS_MelbeVel.GenerateAdhocBuyOrderRequest
            inValue.v_DT = v_DT
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dOrderQty = v_dOrderQty
            inValue.v_dRatio = v_dRatio
            inValue.v_dOrderPrice = v_dOrderPrice
            Dim retVal As RS_MelbeVel.GenerateAdhocBuyOrderResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GenerateAdhocBuyOrder(inValue)
            Return retVal.GenerateAdhocBuyOrderResult
        End Function
        
        ''' <summary>
        ''' Forwards the current-holding request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPoolRTCCurrentHolding(ByVal request As RS_MelbeVel.GetPoolRTCCurrentHoldingRequest) As RS_MelbeVel.GetPoolRTCCurrentHoldingResponse Implements RS_MelbeVel.IMelbeVelService.GetPoolRTCCurrentHolding
            Return MyBase.Channel.GetPoolRTCCurrentHolding(request)
        End Function
        
        ''' <summary>
        ''' Takes the pool fund code first and the stock code second, the reverse of
        ''' GetTotalRTCHolding. Both are strings, so a swap compiles and quietly asks about the
        ''' wrong pairing.
        ''' </summary>
        Public Function GetPoolRTCCurrentHolding(ByVal v_sPoolFundCode As String, ByVal v_sStockCode As String) As Double
            Dim inValue As RS_MelbeVel.GetPoolRTCCurrentHoldingRequest = New RS_MelbeVel.GetPoolRTCCurrentHoldingRequest
            inValue.v_sPoolFundCode = v_sPoolFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_MelbeVel.GetPoolRTCCurrentHoldingResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetPoolRTCCurrentHolding(inValue)
            Return retVal.GetPoolRTCCurrentHoldingResult
        End Function
        
        ''' <summary>
        ''' Passes the sell holding check through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPoolSellHoldingCheck(ByVal request As RS_MelbeVel.GetPoolSellHoldingCheckRequest) As RS_MelbeVel.GetPoolSellHoldingCheckResponse Implements RS_MelbeVel.IMelbeVelService.GetPoolSellHoldingCheck
            Return MyBase.Channel.GetPoolSellHoldingCheck(request)
        End Function
        
        ''' <summary>
        ''' Takes the fund code, then the stock code, and returns the reply's Double.
        ''' </summary>
        Public Function GetPoolSellHoldingCheck(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Double
            Dim inValue As RS_MelbeVel.GetPoolSellHoldingCheckRequest = New RS_MelbeVel.GetPoolSellHoldingCheckRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_MelbeVel.GetPoolSellHoldingCheckResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetPoolSellHoldingCheck(inValue)
            Return retVal.GetPoolSellHoldingCheckResult
        End Function
        
        ''' <summary>
        ''' Forwards the margin lookup request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetMarginByDateStockNCat(ByVal request As RS_MelbeVel.GetMarginByDateStockNCatRequest) As RS_MelbeVel.GetMarginByDateStockNCatResponse Implements RS_MelbeVel.IMelbeVelService.GetMarginByDateStockNCat
            Return MyBase.Channel.GetMarginByDateStockNCat(request)
        End Function
        
        ''' <summary>
        ''' Takes four filters: a Date, then stock code, category and currency strings.
        ''' DeleteMarginByDateStockNCat takes the same four in the same order, and the returned
        ''' aaDORDAVIOSecurityMarginCatCalsavoDataTable is the type UpdateSecurityMarginCat accepts.
        ''' </summary>
        Public Function GetMarginByDateStockNCat(ByVal v_dtDate As Date, ByVal v_sStockCode As String, ByVal v_sCategory As String, ByVal v_sCurrency As String) As dsCALSAVOEquity.aaDORDAVIOSecurityMarginCatCalsavoDataTable
            Dim inValue As RS_MelbeVel.GetMarginByDateStockNCatRequest = New RS_MelbeVel.GetMarginByDateStockNCatRequest
            inValue.v_dtDate = v_dtDate
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sCategory = v_sCategory
            inValue.v_sCurrency = v_sCurrency
            Dim retVal As RS_MelbeVel.GetMarginByDateStockNCatResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetMarginByDateStockNCat(inValue)
            Return retVal.GetMarginByDateStockNCatResult
        End Function
        
        ''' <summary>
        ''' Returns the update reply, which the public Sub drops.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_UpdateSecurityMarginCat(ByVal request As RS_MelbeVel.UpdateSecurityMarginCatRequest) As RS_MelbeVel.UpdateSecurityMarginCatResponse Implements RS_MelbeVel.IMelbeVelService.UpdateSecurityMarginCat
            Return MyBase.Channel.UpdateSecurityMarginCat(request)
        End Function
        
        ''' <summary>
        ''' Accepts the aaDORDAVIOSecurityMarginCatCalsavoDataTable that GetMarginByDateStockNCat
        ''' and GetSecurityMarginCat return, so either result can be edited and sent back.
        ''' </summary>
        Public Sub UpdateSecurityMarginCat(ByVal v_DT As dsCALSAVOEquity.aaDORDAVIOSecurityMarginCatCalsavoDataTable)
            Dim inValue As RS_MelbeVel.UpdateSecurityMarginCatRequest = New RS_MelbeVel.UpdateSecurityMarginCatRequest
            inValue.v_DT = v_DT
            CType(Me,RS_MelbeVel.IMelbeVelService).UpdateSecurityMarginCat(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the four-field delete request and returns its reply, which the public Sub
        ''' ignores.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteMarginByDateStockNCat(ByVal request As RS_MelbeVel.DeleteMarginByDateStockNCatRequest) As RS_MelbeVel.DeleteMarginByDateStockNCatResponse Implements RS_MelbeVel.IMelbeVelService.DeleteMarginByDateStockNCat
            Return MyBase.Channel.DeleteMarginByDateStockNCat(request)
        End Function
        
        ''' <summary>
        ''' Returns nothing, so a delete that matches no row cannot be told apart here from one that
        ''' removed rows.
        ''' </summary>
        Public Sub DeleteMarginByDateStockNCat(ByVal v_dtDate As Date, ByVal v_sStockCode As String, ByVal v_sCategory As String, ByVal v_sCurrency As String)
            Dim inValue As RS_MelbeVel.DeleteMarginByDateStockNCatRequest = New RS_MelbeVel.DeleteMarginByDateStockNCatRequest
            inValue.v_dtDate = v_dtDate
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sCategory = v_sCategory
            inValue.v_sCurrency = v_sCurrency
            CType(Me,RS_MelbeVel.IMelbeVelService).DeleteMarginByDateStockNCat(inValue)
        End Sub
        
        ''' <summary>
        ''' Passes the unfiltered margin request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSecurityMarginCat(ByVal request As RS_MelbeVel.GetSecurityMarginCatRequest) As RS_MelbeVel.GetSecurityMarginCatResponse Implements RS_MelbeVel.IMelbeVelService.GetSecurityMarginCat
            Return MyBase.Channel.GetSecurityMarginCat(request)
        End Function
        
        ''' <summary>
        ''' Has no filter. It builds an empty request and returns the service's result in the same
        ''' table type as the filtered lookup.
        ''' </summary>
        Public Function GetSecurityMarginCat() As dsCALSAVOEquity.aaDORDAVIOSecurityMarginCatCalsavoDataTable
            Dim inValue As RS_MelbeVel.GetSecurityMarginCatRequest = New RS_MelbeVel.GetSecurityMarginCatRequest
            Dim retVal As RS_MelbeVel.GetSecurityMarginCatResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetSecurityMarginCat(inValue)
            Return retVal.GetSecurityMarginCatResult
        End Function
        
        ''' <summary>
        ''' Forwards the pool fund cash request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPoolFundCashAvailable(ByVal request As RS_MelbeVel.GetPoolFundCashAvailableRequest) As RS_MelbeVel.GetPoolFundCashAvailableResponse Implements RS_MelbeVel.IMelbeVelService.GetPoolFundCashAvailable
            Return MyBase.Channel.GetPoolFundCashAvailable(request)
        End Function
        
        ''' <summary>
        ''' The middle parameter's name has a doubled prefix, v_v_iWithFrontOfficeMovement, and the
        ''' request field copies it exactly. It is an Integer, not a Boolean, so any Integer value
        ''' is sent, not just 0 and 1.
        ''' </summary>
        Public Function GetPoolFundCashAvailable(ByVal v_sPoolFundCode As String, ByVal v_v_iWithFrontOfficeMovement As Integer, ByVal v_sOrderAllo As String) As Double
            Dim inValue As RS_MelbeVel.GetPoolFundCashAvailableRequest = New RS_MelbeVel.GetPoolFundCashAvailableRequest
            inValue.v_sPoolFundCode = v_sPoolFundCode
            inValue.v_v_iWithFrontOfficeMovement = v_v_iWithFrontOfficeMovement
            inValue.v_sOrderAllo = v_sOrderAllo
            Dim retVal As RS_MelbeVel.GetPoolFundCashAvailableResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetPoolFundCashAvailable(inValue)
            Return retVal.GetPoolFundCashAvailableResult
        End Function
        
        ''' <summary>
        ''' Passes the allocation request, table included, to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveRTCAllocation(ByVal request As RS_MelbeVel.SaveRTCAllocationRequest) As RS_MelbeVel.SaveRTCAllocationResponse Implements RS_MelbeVel.IMelbeVelService.SaveRTCAllocation
            Return MyBase.Channel.SaveRTCAllocation(request)
        End Function
        
        ''' <summary>
        ''' Sends an untyped DataTable with the stock code, the pool fund code and a Double exchange
        ''' rate. The method returns just the reply's Boolean and leaves the input table as it was.
        ''' </summary>
        Public Function SaveRTCAllocation(ByVal v_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sPoolFundCode As String, ByVal v_dExchangeRate As Double) As Boolean
            Dim inValue As RS_MelbeVel.SaveRTCAllocationRequest = New RS_MelbeVel.SaveRTCAllocationRequest
            inValue.v_DT = v_DT
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sPoolFundCode = v_sPoolFundCode
            inValue.v_dExchangeRate = v_dExchangeRate
            Dim retVal As RS_MelbeVel.SaveRTCAllocationResponse = CType(Me,RS_MelbeVel.IMelbeVelService).SaveRTCAllocation(inValue)
            Return retVal.SaveRTCAllocationResult
        End Function
        
        ''' <summary>
        ''' Forwards the total holding request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTotalRTCHolding(ByVal request As RS_MelbeVel.GetTotalRTCHoldingRequest) As RS_MelbeVel.GetTotalRTCHoldingResponse Implements RS_MelbeVel.IMelbeVelService.GetTotalRTCHolding
            Return MyBase.Channel.GetTotalRTCHolding(request)
        End Function
        
        ''' <summary>
        ''' Takes the stock code first and the pool fund code second. GetTotalRTCHoldingByPctFloor
        ''' adds a Double percentage after the same two strings.
        ''' </summary>
        Public Function GetTotalRTCHolding(ByVal v_sStockCode As String, ByVal v_sPoolFundCode As String) As Double
            Dim inValue As RS_MelbeVel.GetTotalRTCHoldingRequest = New RS_MelbeVel.GetTotalRTCHoldingRequest
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sPoolFundCode = v_sPoolFundCode
            Dim retVal As RS_MelbeVel.GetTotalRTCHoldingResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetTotalRTCHolding(inValue)
            Return retVal.GetTotalRTCHoldingResult
        End Function
        
        ''' <summary>
        ''' Passes the percentage-floor request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTotalRTCHoldingByPctFloor(ByVal request As RS_MelbeVel.GetTotalRTCHoldingByPctFloorRequest) As RS_MelbeVel.GetTotalRTCHoldingByPctFloorResponse Implements RS_MelbeVel.IMelbeVelService.GetTotalRTCHoldingByPctFloor
            Return MyBase.Channel.GetTotalRTCHoldingByPctFloor(request)
        End Function
        
        ''' <summary>
        ''' v_dPct follows the same two strings as GetTotalRTCHolding. It is sent with whatever
        ''' scale the caller uses; this method converts nothing.
        ''' </summary>
        Public Function GetTotalRTCHoldingByPctFloor(ByVal v_sStockCode As String, ByVal v_sPoolFundCode As String, ByVal v_dPct As Double) As Double
            Dim inValue As RS_MelbeVel.GetTotalRTCHoldingByPctFloorRequest = New RS_MelbeVel.GetTotalRTCHoldingByPctFloorRequest
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sPoolFundCode = v_sPoolFundCode
            inValue.v_dPct = v_dPct
            Dim retVal As RS_MelbeVel.GetTotalRTCHoldingByPctFloorResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetTotalRTCHoldingByPctFloor(inValue)
            Return retVal.GetTotalRTCHoldingByPctFloorResult
        End Function
        
        ''' <summary>
        ''' Forwards the allocation delete request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeletePoolAllocationByStock_TrnCode(ByVal request As RS_MelbeVel.DeletePoolAllocationByStock_TrnCodeRequest) As RS_MelbeVel.DeletePoolAllocationByStock_TrnCodeResponse Implements RS_MelbeVel.IMelbeVelService.DeletePoolAllocationByStock_TrnCode
            Return MyBase.Channel.DeletePoolAllocationByStock_TrnCode(request)
        End Function
        
        ''' <summary>
        ''' Deletes by stock code and transaction code, but unlike the Delete Subs it returns a
        ''' Boolean from the reply. GetFoEqtPositionTrnPoolAllocationList takes the same two strings
        ''' in the same order.
        ''' </summary>
        Public Function DeletePoolAllocationByStock_TrnCode(ByVal v_sStockCode As String, ByVal v_sTrnCode As String) As Boolean
            Dim inValue As RS_MelbeVel.DeletePoolAllocationByStock_TrnCodeRequest = New RS_MelbeVel.DeletePoolAllocationByStock_TrnCodeRequest
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTrnCode = v_sTrnCode
            Dim retVal As RS_MelbeVel.DeletePoolAllocationByStock_TrnCodeResponse = CType(Me,RS_MelbeVel.IMelbeVelService).DeletePoolAllocationByStock_TrnCode(inValue)
            Return retVal.DeletePoolAllocationByStock_TrnCodeResult
        End Function
        
        ''' <summary>
        ''' Passes the allocation list request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoEqtPositionTrnPoolAllocationList(ByVal request As RS_MelbeVel.GetFoEqtPositionTrnPoolAllocationListRequest) As RS_MelbeVel.GetFoEqtPositionTrnPoolAllocationListResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtPositionTrnPoolAllocationList
            Return MyBase.Channel.GetFoEqtPositionTrnPoolAllocationList(request)
        End Function
        
        ''' <summary>
        ''' Takes the stock code, then the transaction code, and returns FoEqtPositionTrnDataTable
        ''' rows.
        ''' </summary>
        Public Function GetFoEqtPositionTrnPoolAllocationList(ByVal v_sStockCode As String, ByVal v_sTrnCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtPositionTrnPoolAllocationListRequest = New RS_MelbeVel.GetFoEqtPositionTrnPoolAllocationListRequest
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTrnCode = v_sTrnCode
            Dim retVal As RS_MelbeVel.GetFoEqtPositionTrnPoolAllocationListResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtPositionTrnPoolAllocationList(inValue)
            Return retVal.GetFoEqtPositionTrnPoolAllocationListResult
        End Function
        
        ''' <summary>
        ''' Forwards the multiple-ID request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetFoEqtPositionTrnByMultipleStkTrnID(ByVal request As RS_MelbeVel.GetFoEqtPositionTrnByMultipleStkTrnIDRequest) As RS_MelbeVel.GetFoEqtPositionTrnByMultipleStkTrnIDResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtPositionTrnByMultipleStkTrnID
            Return MyBase.Channel.GetFoEqtPositionTrnByMultipleStkTrnID(request)
        End Function
        
        ''' <summary>
        ''' The single string v_sMultipleStkTrnID carries several IDs at once, and this method does
        ''' not split, join or check it. UpdateAllocatedPoolTradeByMultipleStkTrnID takes the same
        ''' kind of string.
        ''' </summary>
        Public Function GetFoEqtPositionTrnByMultipleStkTrnID(ByVal v_sMultipleStkTrnID As String) As DsProEqtFo.FoEqtPositionTrnDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtPositionTrnByMultipleStkTrnIDRequest = New RS_MelbeVel.GetFoEqtPositionTrnByMultipleStkTrnIDRequest
            inValue.v_sMultipleStkTrnID = v_sMultipleStkTrnID
            Dim retVal As RS_MelbeVel.GetFoEqtPositionTrnByMultipleStkTrnIDResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtPositionTrnByMultipleStkTrnID(inValue)
            Return retVal.GetFoEqtPositionTrnByMultipleStkTrnIDResult
        End Function
        
        ''' <summary>
        ''' Returns the update reply to the public Sub, which discards it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_UpdateAllocatedPoolTradeByMultipleStkTrnID(ByVal request As RS_MelbeVel.UpdateAllocatedPoolTradeByMultipleStkTrnIDRequest) As RS_MelbeVel.UpdateAllocatedPoolTradeByMultipleStkTrnIDResponse Implements RS_MelbeVel.IMelbeVelService.UpdateAllocatedPoolTradeByMultipleStkTrnID
            Return MyBase.Channel.UpdateAllocatedPoolTradeByMultipleStkTrnID(request)
        End Function
        
        ''' <summary>
        ''' Sends the multiple-ID string and returns nothing. Whatever format the string uses is
        ''' passed as built by the caller.
        ''' </summary>
        Public Sub UpdateAllocatedPoolTradeByMultipleStkTrnID(ByVal v_sMultipleStkTrnID As String)
            Dim inValue As RS_MelbeVel.UpdateAllocatedPoolTradeByMultipleStkTrnIDRequest = New RS_MelbeVel.UpdateAllocatedPoolTradeByMultipleStkTrnIDRequest
            inValue.v_sMultipleStkTrnID = v_sMultipleStkTrnID
            CType(Me,RS_MelbeVel.IMelbeVelService).UpdateAllocatedPoolTradeByMultipleStkTrnID(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the empty withdrawal list request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFundWithdrawalList(ByVal request As RS_MelbeVel.GetFundWithdrawalListRequest) As RS_MelbeVel.GetFundWithdrawalListResponse Implements RS_MelbeVel.IMelbeVelService.GetFundWithdrawalList
            Return MyBase.Channel.GetFundWithdrawalList(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments, but still builds an empty request, and returns
        ''' sp_PoolWithdrawalListDataTable.
        ''' </summary>
        Public Function GetFundWithdrawalList() As DsProEqtFo.sp_PoolWithdrawalListDataTable
            Dim inValue As RS_MelbeVel.GetFundWithdrawalListRequest = New RS_MelbeVel.GetFundWithdrawalListRequest
            Dim retVal As RS_MelbeVel.GetFundWithdrawalListResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFundWithdrawalList(inValue)
            Return retVal.GetFundWithdrawalListResult
        End Function
        
        ''' <summary>
        ''' Passes the sub-pool allocation request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSubPoolFundAllocationView(ByVal request As RS_MelbeVel.GetSubPoolFundAllocationViewRequest) As RS_MelbeVel.GetSubPoolFundAllocationViewResponse Implements RS_MelbeVel.IMelbeVelService.GetSubPoolFundAllocationView
            Return MyBase.Channel.GetSubPoolFundAllocationView(request)
        End Function
        
        ''' <summary>
        ''' Takes the stock code and v_sBuySell, both strings. GetSubPoolFundCashAvailableOrHolding
        ''' takes the same two in the same order but returns a single Double instead of a table.
        ''' </summary>
        Public Function GetSubPoolFundAllocationView(ByVal v_sStockCode As String, ByVal v_sBuySell As String) As DsProEqtFo.sp_PoolSubPoolAllocationDataTable
            Dim inValue As RS_MelbeVel.GetSubPoolFundAllocationViewRequest = New RS_MelbeVel.GetSubPoolFundAllocationViewRequest
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sBuySell = v_sBuySell
            Dim retVal As RS_MelbeVel.GetSubPoolFundAllocationViewResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetSubPoolFundAllocationView(inValue)
            Return retVal.GetSubPoolFundAllocationViewResult
        End Function
        
        ''' <summary>
        ''' Forwards the sub-pool cash request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSubPoolFundCashAvailableOrHolding(ByVal request As RS_MelbeVel.GetSubPoolFundCashAvailableOrHoldingRequest) As RS_MelbeVel.GetSubPoolFundCashAvailableOrHoldingResponse Implements RS_MelbeVel.IMelbeVelService.GetSubPoolFundCashAvailableOrHolding
            Return MyBase.Channel.GetSubPoolFundCashAvailableOrHolding(request)
        End Function
        
        ''' <summary>
        ''' Returns one Double for the stock and buy/sell pair. The value is read from the reply's
        ''' result field.
        ''' </summary>
        Public Function GetSubPoolFundCashAvailableOrHolding(ByVal v_sStockCode As String, ByVal v_sBuySell As String) As Double
            Dim inValue As RS_MelbeVel.GetSubPoolFundCashAvailableOrHoldingRequest = New RS_MelbeVel.GetSubPoolFundCashAvailableOrHoldingRequest
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sBuySell = v_sBuySell
            Dim retVal As RS_MelbeVel.GetSubPoolFundCashAvailableOrHoldingResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetSubPoolFundCashAvailableOrHolding(inValue)
            Return retVal.GetSubPoolFundCashAvailableOrHoldingResult
        End Function
        
        ''' <summary>
        ''' Returns the delete reply, which the public Sub below drops.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteAllCTMDownloadByBrokerByCycle(ByVal request As RS_MelbeVel.DeleteAllCTMDownloadByBrokerByCycleRequest) As RS_MelbeVel.DeleteAllCTMDownloadByBrokerByCycleResponse Implements RS_MelbeVel.IMelbeVelService.DeleteAllCTMDownloadByBrokerByCycle
            Return MyBase.Channel.DeleteAllCTMDownloadByBrokerByCycle(request)
        End Function
        
        ''' <summary>
        ''' Takes the CP code and an Integer cycle, the same two arguments in the same order as
        ''' GetCTMDownloadTradeCountByBrokerByCycle, so a count and a delete can use identical
        ''' values.
        ''' </summary>
        Public Sub DeleteAllCTMDownloadByBrokerByCycle(ByVal v_sCPCode As String, ByVal v_iCycle As Integer)
            Dim inValue As RS_MelbeVel.DeleteAllCTMDownloadByBrokerByCycleRequest = New RS_MelbeVel.DeleteAllCTMDownloadByBrokerByCycleRequest
            inValue.v_sCPCode = v_sCPCode
            inValue.v_iCycle = v_iCycle
            CType(Me,RS_MelbeVel.IMelbeVelService).DeleteAllCTMDownloadByBrokerByCycle(inValue)
        End Sub
        
        ''' <summary>
        ''' Passes the count request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCTMDownloadTradeCountByBrokerByCycle(ByVal request As RS_MelbeVel.GetCTMDownloadTradeCountByBrokerByCycleRequest) As RS_MelbeVel.GetCTMDownloadTradeCountByBrokerByCycleResponse Implements RS_MelbeVel.IMelbeVelService.GetCTMDownloadTradeCountByBrokerByCycle
            Return MyBase.Channel.GetCTMDownloadTradeCountByBrokerByCycle(request)
        End Function
        
        ''' <summary>
        ''' Returns an Integer count from the reply. Calling this before the delete above is up to
        ''' the caller; nothing here requires it.
        ''' </summary>
        Public Function GetCTMDownloadTradeCountByBrokerByCycle(ByVal v_sCPCode As String, ByVal v_iCycle As Integer) As Integer
            Dim inValue As RS_MelbeVel.GetCTMDownloadTradeCountByBrokerByCycleRequest = New RS_MelbeVel.GetCTMDownloadTradeCountByBrokerByCycleRequest
            inValue.v_sCPCode = v_sCPCode
            inValue.v_iCycle = v_iCycle
            Dim retVal As RS_MelbeVel.GetCTMDownloadTradeCountByBrokerByCycleResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetCTMDownloadTradeCountByBrokerByCycle(inValue)
            Return retVal.GetCTMDownloadTradeCountByBrokerByCycleResult
        End Function
        
        ''' <summary>
        ''' Forwards the instruction request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetInstructionOrderTable(ByVal request As RS_MelbeVel.GetInstructionOrderTableRequest) As RS_MelbeVel.GetInstructionOrderTableResponse Implements RS_MelbeVel.IMelbeVelService.GetInstructionOrderTable
            Return MyBase.Channel.GetInstructionOrderTable(request)
        End Function
        
        ''' <summary>
        ''' Returns an untyped DataTable for one instruction ID string, so its columns are known
        ''' only at run time.
        ''' </summary>
        Public Function GetInstructionOrderTable(ByVal v_sInstructionID As String) As System.Data.DataTable
            Dim inValue As RS_MelbeVel.GetInstructionOrderTableRequest = New RS_MelbeVel.GetInstructionOrderTableRequest
            inValue.v_sInstructionID = v_sInstructionID
            Dim retVal As RS_MelbeVel.GetInstructionOrderTableResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetInstructionOrderTable(inValue)
            Return retVal.GetInstructionOrderTableResult
        End Function
        
        ''' <summary>
        ''' Passes the empty equity instruction request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoEqtPositionTrn_Instruction(ByVal request As RS_MelbeVel.GetFoEqtPositionTrn_InstructionRequest) As RS_MelbeVel.GetFoEqtPositionTrn_InstructionResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtPositionTrn_Instruction
            Return MyBase.Channel.GetFoEqtPositionTrn_Instruction(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments. This equity form and the bond form below differ only in result type:
        ''' FoEqtPositionTrn_InstructionDataTable here, FoBndPositionTrn_InstructionDataTable there.
        ''' </summary>
        Public Function GetFoEqtPositionTrn_Instruction() As DsProEqtFo.FoEqtPositionTrn_InstructionDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtPositionTrn_InstructionRequest = New RS_MelbeVel.GetFoEqtPositionTrn_InstructionRequest
            Dim retVal As RS_MelbeVel.GetFoEqtPositionTrn_InstructionResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtPositionTrn_Instruction(inValue)
            Return retVal.GetFoEqtPositionTrn_InstructionResult
        End Function
        
        ''' <summary>
        ''' Forwards the empty bond instruction request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoBndPositionTrn_Instruction(ByVal request As RS_MelbeVel.GetFoBndPositionTrn_InstructionRequest) As RS_MelbeVel.GetFoBndPositionTrn_InstructionResponse Implements RS_MelbeVel.IMelbeVelService.GetFoBndPositionTrn_Instruction
            Return MyBase.Channel.GetFoBndPositionTrn_Instruction(request)
        End Function
        
        ''' <summary>
        ''' Builds an empty request and returns FoBndPositionTrn_InstructionDataTable, which comes
        ''' from DsProEqtFo like the equity form.
        ''' </summary>
        Public Function GetFoBndPositionTrn_Instruction() As DsProEqtFo.FoBndPositionTrn_InstructionDataTable
            Dim inValue As RS_MelbeVel.GetFoBndPositionTrn_InstructionRequest = New RS_MelbeVel.GetFoBndPositionTrn_InstructionRequest
            Dim retVal As RS_MelbeVel.GetFoBndPositionTrn_InstructionResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoBndPositionTrn_Instruction(inValue)
            Return retVal.GetFoBndPositionTrn_InstructionResult
        End Function
        
        ''' <summary>
        ''' Returns the breach update reply, which the public Sub ignores.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_UpdateBreachTrnPositionTrn(ByVal request As RS_MelbeVel.UpdateBreachTrnPositionTrnRequest) As RS_MelbeVel.UpdateBreachTrnPositionTrnResponse Implements RS_MelbeVel.IMelbeVelService.UpdateBreachTrnPositionTrn
            Return MyBase.Channel.UpdateBreachTrnPositionTrn(request)
        End Function
        
        ''' <summary>
        ''' UpdateBreachTrnPositionTrn and UpdateFoEqtPositionTrn accept the same
        ''' FoEqtPositionTrnDataTable type and both return nothing, so the compiler cannot catch a
        ''' call to one that was meant for the other.
        ''' </summary>
        Public Sub UpdateBreachTrnPositionTrn(ByVal DT As DsProEqtFo.FoEqtPositionTrnDataTable)
            Dim inValue As RS_MelbeVel.UpdateBreachTrnPositionTrnRequest = New RS_MelbeVel.UpdateBreachTrnPositionTrnRequest
            inValue.DT = DT
            CType(Me,RS_MelbeVel.IMelbeVelService).UpdateBreachTrnPositionTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Passes the position update request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_UpdateFoEqtPositionTrn(ByVal request As RS_MelbeVel.UpdateFoEqtPositionTrnRequest) As RS_MelbeVel.UpdateFoEqtPositionTrnResponse Implements RS_MelbeVel.IMelbeVelService.UpdateFoEqtPositionTrn
            Return MyBase.Channel.UpdateFoEqtPositionTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends FoEqtPositionTrnDataTable rows and returns nothing. Many getters in this class
        ''' return this type, so their rows fit here directly.
        ''' </summary>
        Public Sub UpdateFoEqtPositionTrn(ByVal DT As DsProEqtFo.FoEqtPositionTrnDataTable)
            Dim inValue As RS_MelbeVel.UpdateFoEqtPositionTrnRequest = New RS_MelbeVel.UpdateFoEqtPositionTrnRequest
            inValue.DT = DT
            CType(Me,RS_MelbeVel.IMelbeVelService).UpdateFoEqtPositionTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Takes no arguments and calls the channel directly, with no fund, stock or date to limit
        ''' what the service deletes.
        ''' </summary>
        Public Sub DeleteAllFoEqtPositionTrn() Implements RS_MelbeVel.IMelbeVelService.DeleteAllFoEqtPositionTrn
            MyBase.Channel.DeleteAllFoEqtPositionTrn()
        End Sub
        
        ''' <summary>
        ''' Forwards the order request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddRTCOrder(ByVal request As RS_MelbeVel.AddRTCOrderRequest) As RS_MelbeVel.AddRTCOrderResponse Implements RS_MelbeVel.IMelbeVelService.AddRTCOrder
            Return MyBase.Channel.AddRTCOrder(request)
        End Function
        
        ''' <summary>
        ''' Takes the unit count, then the price, both Doubles, then the Boolean v_bWithdrawal. A
        ''' swapped unit and price compiles. The method returns just the reply's Boolean.
        ''' </summary>
        Public Function AddRTCOrder(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dUnit As Double, ByVal v_dPrice As Double, ByVal v_bWithdrawal As Boolean) As Boolean
            Dim inValue As RS_MelbeVel.AddRTCOrderRequest = New RS_MelbeVel.AddRTCOrderRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dUnit = v_dUnit
            inValue.v_dPrice = v_dPrice
            inValue.v_bWithdrawal = v_bWithdrawal
            Dim retVal As RS_MelbeVel.AddRTCOrderResponse = CType(Me,RS_MelbeVel.IMelbeVelService).AddRTCOrder(inValue)
            Return retVal.AddRTCOrderResult
        End Function
        
        ''' <summary>
        ''' Passes the manual overwrite request through and returns its reply to the public Sub,
        ''' which drops it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateFoEqtPositionTrnForRTCManualOverwriting(ByVal request As RS_MelbeVel.UpdateFoEqtPositionTrnForRTCManualOverwritingRequest) As RS_MelbeVel.UpdateFoEqtPositionTrnForRTCManualOverwritingResponse Implements RS_MelbeVel.IMelbeVelService.UpdateFoEqtPositionTrnForRTCManualOverwriting
            Return MyBase.Channel.UpdateFoEqtPositionTrnForRTCManualOverwriting(request)
        End Function
        
        ''' <summary>
        ''' Takes a trade ID, then six Doubles: allocated quantity, brokerage, clearing fee, stamp
        ''' duty, v_dSST and other fee. Named arguments are the sole compile-time guard against
        ''' mixing these six up.
        ''' </summary>
        Public Sub UpdateFoEqtPositionTrnForRTCManualOverwriting(ByVal v_sTradeID As String, ByVal v_dAlloQty As Double, ByVal v_dBrokerage As Double, ByVal v_dClearingFee As Double, ByVal v_dStampDuty As Double, ByVal v_dSST As Double, ByVal v_dOtherFee As Double)
            Dim inValue As RS_MelbeVel.UpdateFoEqtPositionTrnForRTCManualOverwritingRequest = New RS_MelbeVel.UpdateFoEqtPositionTrnForRTCManualOverwritingRequest
            inValue.v_sTradeID = v_sTradeID
            inValue.v_dAlloQty = v_dAlloQty
            inValue.v_dBrokerage = v_dBrokerage
            inValue.v_dClearingFee = v_dClearingFee
            inValue.v_dStampDuty = v_dStampDuty
            inValue.v_dSST = v_dSST
            inValue.v_dOtherFee = v_dOtherFee
            CType(Me,RS_MelbeVel.IMelbeVelService).UpdateFoEqtPositionTrnForRTCManualOverwriting(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the breach-ID request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetFoEqtOrderByOrderBreachID(ByVal request As RS_MelbeVel.GetFoEqtOrderByOrderBreachIDRequest) As RS_MelbeVel.GetFoEqtOrderByOrderBreachIDResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtOrderByOrderBreachID
            Return MyBase.Channel.GetFoEqtOrderByOrderBreachID(request)
        End Function
        
        ''' <summary>
        ''' Takes one order breach ID string and returns FoEqtPositionTrnDataTable.
        ''' GetFoEqtOrderByAlloBreachID has the same shape for the allocation breach ID.
        ''' </summary>
        Public Function GetFoEqtOrderByOrderBreachID(ByVal v_strOrderBreachID As String) As DsProEqtFo.FoEqtPositionTrnDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtOrderByOrderBreachIDRequest = New RS_MelbeVel.GetFoEqtOrderByOrderBreachIDRequest
            inValue.v_strOrderBreachID = v_strOrderBreachID
            Dim retVal As RS_MelbeVel.GetFoEqtOrderByOrderBreachIDResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtOrderByOrderBreachID(inValue)
            Return retVal.GetFoEqtOrderByOrderBreachIDResult
        End Function
        
        ''' <summary>
        ''' Passes the cancellation request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetFoEqtOrderDataByCancellation_CD(ByVal request As RS_MelbeVel.GetFoEqtOrderDataByCancellation_CDRequest) As RS_MelbeVel.GetFoEqtOrderDataByCancellation_CDResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtOrderDataByCancellation_CD
            Return MyBase.Channel.GetFoEqtOrderDataByCancellation_CD(request)
        End Function
        
        ''' <summary>
        ''' One of several lookups that take a single v_strStockCode and return
        ''' FoEqtPositionTrnDataTable; the others are the amendment, re-allocation and Allo forms.
        ''' They differ only in name, so a call to the wrong one compiles.
        ''' </summary>
        Public Function GetFoEqtOrderDataByCancellation_CD(ByVal v_strStockCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtOrderDataByCancellation_CDRequest = New RS_MelbeVel.GetFoEqtOrderDataByCancellation_CDRequest
            inValue.v_strStockCode = v_strStockCode
            Dim retVal As RS_MelbeVel.GetFoEqtOrderDataByCancellation_CDResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtOrderDataByCancellation_CD(inValue)
            Return retVal.GetFoEqtOrderDataByCancellation_CDResult
        End Function
        
        ''' <summary>
        ''' Forwards the empty stock list request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoEqtCancellationStockList_CD(ByVal request As RS_MelbeVel.GetFoEqtCancellationStockList_CDRequest) As RS_MelbeVel.GetFoEqtCancellationStockList_CDResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtCancellationStockList_CD
            Return MyBase.Channel.GetFoEqtCancellationStockList_CD(request)
        End Function
        
        ''' <summary>
        ''' This returns pv_FoEqtPositionTrnSecurityCalsavoSelectDataTable. The combination, amendment,
        ''' re-allocation and order stock lists return the same type.
        ''' </summary>
        Public Function GetFoEqtCancellationStockList_CD() As DsProEqtFo.pv_FoEqtPositionTrnSecurityCalsavoSelectDataTable
            ' An empty request is still built here, because the interface member takes a request
            ' parameter even when it carries no fields.
            Dim inValue As RS_MelbeVel.GetFoEqtCancellationStockList_CDRequest = New RS_MelbeVel.GetFoEqtCancellationStockList_CDRequest
            Dim retVal As RS_MelbeVel.GetFoEqtCancellationStockList_CDResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtCancellationStockList_CD(inValue)
            Return retVal.GetFoEqtCancellationStockList_CDResult
        End Function
        
        ''' <summary>
        ''' Hands the order-ID request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetFoEqtOrderDataByOrderID(ByVal request As RS_MelbeVel.GetFoEqtOrderDataByOrderIDRequest) As RS_MelbeVel.GetFoEqtOrderDataByOrderIDResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtOrderDataByOrderID
            Return MyBase.Channel.GetFoEqtOrderDataByOrderID(request)
        End Function
        
        ''' <summary>
        ''' Takes one order ID string and returns FoEqtPositionTrnDataTable rows.
        ''' </summary>
        Public Function GetFoEqtOrderDataByOrderID(ByVal v_sOrderID As String) As DsProEqtFo.FoEqtPositionTrnDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtOrderDataByOrderIDRequest = New RS_MelbeVel.GetFoEqtOrderDataByOrderIDRequest
            inValue.v_sOrderID = v_sOrderID
            Dim retVal As RS_MelbeVel.GetFoEqtOrderDataByOrderIDResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtOrderDataByOrderID(inValue)
            Return retVal.GetFoEqtOrderDataByOrderIDResult
        End Function
        
        ''' <summary>
        ''' Forwards the empty combination list request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoEqtCombinationStockList(ByVal request As RS_MelbeVel.GetFoEqtCombinationStockListRequest) As RS_MelbeVel.GetFoEqtCombinationStockListResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtCombinationStockList
            Return MyBase.Channel.GetFoEqtCombinationStockList(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments and returns the same
        ''' pv_FoEqtPositionTrnSecurityCalsavoSelectDataTable as the cancellation list.
        ''' </summary>
        Public Function GetFoEqtCombinationStockList() As DsProEqtFo.pv_FoEqtPositionTrnSecurityCalsavoSelectDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtCombinationStockListRequest = New RS_MelbeVel.GetFoEqtCombinationStockListRequest
            Dim retVal As RS_MelbeVel.GetFoEqtCombinationStockListResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtCombinationStockList(inValue)
            Return retVal.GetFoEqtCombinationStockListResult
        End Function
        
        ''' <summary>
        ''' Passes the three-filter request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoEqtOrderDataByStock_Broker_TranType(ByVal request As RS_MelbeVel.GetFoEqtOrderDataByStock_Broker_TranTypeRequest) As RS_MelbeVel.GetFoEqtOrderDataByStock_Broker_TranTypeResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtOrderDataByStock_Broker_TranType
            Return MyBase.Channel.GetFoEqtOrderDataByStock_Broker_TranType(request)
        End Function
        
        ''' <summary>
        ''' Takes three strings in the order stock code, CP code, transaction type. All are strings,
        ''' so the order is enforced only by the caller.
        ''' </summary>
        Public Function GetFoEqtOrderDataByStock_Broker_TranType(ByVal v_sStockCode As String, ByVal v_sCPCode As String, ByVal v_sTranType As String) As DsProEqtFo.FoEqtPositionTrnDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtOrderDataByStock_Broker_TranTypeRequest = New RS_MelbeVel.GetFoEqtOrderDataByStock_Broker_TranTypeRequest
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sTranType = v_sTranType
            Dim retVal As RS_MelbeVel.GetFoEqtOrderDataByStock_Broker_TranTypeResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtOrderDataByStock_Broker_TranType(inValue)
            Return retVal.GetFoEqtOrderDataByStock_Broker_TranTypeResult
        End Function
        
        ''' <summary>
        ''' Forwards the broker-by-stock request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetFoEqtOrderData_BrokerByStock(ByVal request As RS_MelbeVel.GetFoEqtOrderData_BrokerByStockRequest) As RS_MelbeVel.GetFoEqtOrderData_BrokerByStockResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtOrderData_BrokerByStock
            Return MyBase.Channel.GetFoEqtOrderData_BrokerByStock(request)
        End Function
        
        ''' <summary>
        ''' This returns pv_FoEqtPositionTrnSecurityCalsavoSelectByBrokerDataTable, not the plain
        ''' SecurityCalsavoSelect type used by the stock list calls.
        ''' </summary>
        Public Function GetFoEqtOrderData_BrokerByStock(ByVal v_sStockCode As String) As DsProEqtFo.pv_FoEqtPositionTrnSecurityCalsavoSelectByBrokerDataTable
            ' A single stock code is the only filter. GetFoEqtOrderDataByStock_Broker_TranType
            ' narrows further with a CP code and a transaction type.
            Dim inValue As RS_MelbeVel.GetFoEqtOrderData_BrokerByStockRequest = New RS_MelbeVel.GetFoEqtOrderData_BrokerByStockRequest
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_MelbeVel.GetFoEqtOrderData_BrokerByStockResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtOrderData_BrokerByStock(inValue)
            Return retVal.GetFoEqtOrderData_BrokerByStockResult
        End Function
        
        ''' <summary>
        ''' Passes the empty amendment list request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoEqtAmendmentStockList(ByVal request As RS_MelbeVel.GetFoEqtAmendmentStockListRequest) As RS_MelbeVel.GetFoEqtAmendmentStockListResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtAmendmentStockList
            Return MyBase.Channel.GetFoEqtAmendmentStockList(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments and returns the shared stock list type.
        ''' </summary>
        Public Function GetFoEqtAmendmentStockList() As DsProEqtFo.pv_FoEqtPositionTrnSecurityCalsavoSelectDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtAmendmentStockListRequest = New RS_MelbeVel.GetFoEqtAmendmentStockListRequest
            Dim retVal As RS_MelbeVel.GetFoEqtAmendmentStockListResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtAmendmentStockList(inValue)
            Return retVal.GetFoEqtAmendmentStockListResult
        End Function
        
        ''' <summary>
        ''' Forwards the amendment lookup request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetFoEqtOrderDataByAmendment_CD(ByVal request As RS_MelbeVel.GetFoEqtOrderDataByAmendment_CDRequest) As RS_MelbeVel.GetFoEqtOrderDataByAmendment_CDResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtOrderDataByAmendment_CD
            Return MyBase.Channel.GetFoEqtOrderDataByAmendment_CD(request)
        End Function
        
        ''' <summary>
        ''' The amendment form of the single-stock-code lookups. It returns
        ''' FoEqtPositionTrnDataTable.
        ''' </summary>
        Public Function GetFoEqtOrderDataByAmendment_CD(ByVal v_strStockCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtOrderDataByAmendment_CDRequest = New RS_MelbeVel.GetFoEqtOrderDataByAmendment_CDRequest
            inValue.v_strStockCode = v_strStockCode
            Dim retVal As RS_MelbeVel.GetFoEqtOrderDataByAmendment_CDResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtOrderDataByAmendment_CD(inValue)
            Return retVal.GetFoEqtOrderDataByAmendment_CDResult
        End Function
        
        ''' <summary>
        ''' Passes the amendment table request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetOrderDataTableForAmendment(ByVal request As RS_MelbeVel.GetOrderDataTableForAmendmentRequest) As RS_MelbeVel.GetOrderDataTableForAmendmentResponse Implements RS_MelbeVel.IMelbeVelService.GetOrderDataTableForAmendment
            Return MyBase.Channel.GetOrderDataTableForAmendment(request)
        End Function
        
        ''' <summary>
        ''' Returns an untyped DataTable for one order group ID. GetOrderDataTableForAllocation
        ''' takes the same ID plus a Boolean.
        ''' </summary>
        Public Function GetOrderDataTableForAmendment(ByVal v_strOrderGrpID As String) As System.Data.DataTable
            Dim inValue As RS_MelbeVel.GetOrderDataTableForAmendmentRequest = New RS_MelbeVel.GetOrderDataTableForAmendmentRequest
            inValue.v_strOrderGrpID = v_strOrderGrpID
            Dim retVal As RS_MelbeVel.GetOrderDataTableForAmendmentResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetOrderDataTableForAmendment(inValue)
            Return retVal.GetOrderDataTableForAmendmentResult
        End Function
        
        ''' <summary>
        ''' Forwards the allocation table request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetOrderDataTableForAllocation(ByVal request As RS_MelbeVel.GetOrderDataTableForAllocationRequest) As RS_MelbeVel.GetOrderDataTableForAllocationResponse Implements RS_MelbeVel.IMelbeVelService.GetOrderDataTableForAllocation
            Return MyBase.Channel.GetOrderDataTableForAllocation(request)
        End Function
        
        ''' <summary>
        ''' The order group ID comes first and v_bAmend second. The Boolean is sent as given, so the
        ''' same ID can produce two different requests.
        ''' </summary>
        Public Function GetOrderDataTableForAllocation(ByVal v_strOrderGrpID As String, ByVal v_bAmend As Boolean) As System.Data.DataTable
            Dim inValue As RS_MelbeVel.GetOrderDataTableForAllocationRequest = New RS_MelbeVel.GetOrderDataTableForAllocationRequest
            inValue.v_strOrderGrpID = v_strOrderGrpID
            inValue.v_bAmend = v_bAmend
            Dim retVal As RS_MelbeVel.GetOrderDataTableForAllocationResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetOrderDataTableForAllocation(inValue)
            Return retVal.GetOrderDataTableForAllocationResult
        End Function
        
        ''' <summary>
        ''' Passes the brokerage table request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetBrokerageFeeByTable(ByVal request As RS_MelbeVel.GetBrokerageFeeByTableRequest) As RS_MelbeVel.GetBrokerageFeeByTableResponse Implements RS_MelbeVel.IMelbeVelService.GetBrokerageFeeByTable
            Return MyBase.Channel.GetBrokerageFeeByTable(request)
        End Function
        
        ''' <summary>
        ''' Sends an untyped table plus v_strMarriedDeal as a string and two Doubles, rate then
        ''' price. Results come back in the returned table, so read them from the return value, not
        ''' from v_DT.
        ''' </summary>
        Public Function GetBrokerageFeeByTable(ByVal v_DT As System.Data.DataTable, ByVal v_strMarriedDeal As String, ByVal v_dRate As Double, ByVal v_dPrice As Double) As System.Data.DataTable
            Dim inValue As RS_MelbeVel.GetBrokerageFeeByTableRequest = New RS_MelbeVel.GetBrokerageFeeByTableRequest
            inValue.v_DT = v_DT
            inValue.v_strMarriedDeal = v_strMarriedDeal
            inValue.v_dRate = v_dRate
            inValue.v_dPrice = v_dPrice
            Dim retVal As RS_MelbeVel.GetBrokerageFeeByTableResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetBrokerageFeeByTable(inValue)
            Return retVal.GetBrokerageFeeByTableResult
        End Function
        
        ''' <summary>
        ''' Forwards the allocation breach request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetFoEqtOrderByAlloBreachID(ByVal request As RS_MelbeVel.GetFoEqtOrderByAlloBreachIDRequest) As RS_MelbeVel.GetFoEqtOrderByAlloBreachIDResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtOrderByAlloBreachID
            Return MyBase.Channel.GetFoEqtOrderByAlloBreachID(request)
        End Function
        
        ''' <summary>
        ''' Takes one allocation breach ID string. The result type matches
        ''' GetFoEqtOrderByOrderBreachID.
        ''' </summary>
        Public Function GetFoEqtOrderByAlloBreachID(ByVal v_strAlloBreachID As String) As DsProEqtFo.FoEqtPositionTrnDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtOrderByAlloBreachIDRequest = New RS_MelbeVel.GetFoEqtOrderByAlloBreachIDRequest
            inValue.v_strAlloBreachID = v_strAlloBreachID
            Dim retVal As RS_MelbeVel.GetFoEqtOrderByAlloBreachIDResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtOrderByAlloBreachID(inValue)
            Return retVal.GetFoEqtOrderByAlloBreachIDResult
        End Function
        
        ''' <summary>
        ''' Passes the empty allocation summary request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPoolFundAllocationSummary(ByVal request As RS_MelbeVel.GetPoolFundAllocationSummaryRequest) As RS_MelbeVel.GetPoolFundAllocationSummaryResponse Implements RS_MelbeVel.IMelbeVelService.GetPoolFundAllocationSummary
            Return MyBase.Channel.GetPoolFundAllocationSummary(request)
        End Function
        
        ''' <summary>
        ''' Builds an empty request and returns PoolFundAllocationSummaryDataTable.
        ''' </summary>
        Public Function GetPoolFundAllocationSummary() As DsProEqtFo.PoolFundAllocationSummaryDataTable
            Dim inValue As RS_MelbeVel.GetPoolFundAllocationSummaryRequest = New RS_MelbeVel.GetPoolFundAllocationSummaryRequest
            Dim retVal As RS_MelbeVel.GetPoolFundAllocationSummaryResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetPoolFundAllocationSummary(inValue)
            Return retVal.GetPoolFundAllocationSummaryResult
        End Function
        
        ''' <summary>
        ''' Takes nothing and returns nothing, so the caller sees only whether it threw.
        ''' </summary>
        Public Sub GenerateMassAllocation() Implements RS_MelbeVel.IMelbeVelService.GenerateMassAllocation
            MyBase.Channel.GenerateMassAllocation()
        End Sub
        
        ''' <summary>
        ''' Forwards the empty re-allocation list request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoEqtReAllocationStockList_CD(ByVal request As RS_MelbeVel.GetFoEqtReAllocationStockList_CDRequest) As RS_MelbeVel.GetFoEqtReAllocationStockList_CDResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtReAllocationStockList_CD
            Return MyBase.Channel.GetFoEqtReAllocationStockList_CD(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments and returns the shared
        ''' pv_FoEqtPositionTrnSecurityCalsavoSelectDataTable.
        ''' </summary>
        Public Function GetFoEqtReAllocationStockList_CD() As DsProEqtFo.pv_FoEqtPositionTrnSecurityCalsavoSelectDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtReAllocationStockList_CDRequest = New RS_MelbeVel.GetFoEqtReAllocationStockList_CDRequest
            Dim retVal As RS_MelbeVel.GetFoEqtReAllocationStockList_CDResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtReAllocationStockList_CD(inValue)
            Return retVal.GetFoEqtReAllocationStockList_CDResult
        End Function
        
        ''' <summary>
        ''' Passes the re-allocation lookup request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetFoEqtOrderDataByReAllocation_CD(ByVal request As RS_MelbeVel.GetFoEqtOrderDataByReAllocation_CDRequest) As RS_MelbeVel.GetFoEqtOrderDataByReAllocation_CDResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtOrderDataByReAllocation_CD
            Return MyBase.Channel.GetFoEqtOrderDataByReAllocation_CD(request)
        End Function
        
        ''' <summary>
        ''' The re-allocation form of the single-stock-code lookups.
        ''' </summary>
        Public Function GetFoEqtOrderDataByReAllocation_CD(ByVal v_strStockCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtOrderDataByReAllocation_CDRequest = New RS_MelbeVel.GetFoEqtOrderDataByReAllocation_CDRequest
            inValue.v_strStockCode = v_strStockCode
            Dim retVal As RS_MelbeVel.GetFoEqtOrderDataByReAllocation_CDResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtOrderDataByReAllocation_CD(inValue)
            Return retVal.GetFoEqtOrderDataByReAllocation_CDResult
        End Function
        
        ''' <summary>
        ''' Forwards the settle date request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSettleDate(ByVal request As RS_MelbeVel.GetSettleDateRequest) As RS_MelbeVel.GetSettleDateResponse Implements RS_MelbeVel.IMelbeVelService.GetSettleDate
            Return MyBase.Channel.GetSettleDate(request)
        End Function
        
        ''' <summary>
        ''' Returns a Date from the reply for a trade date and a stock code. GetSettlementLength
        ''' returns an Integer for a stock code alone, and neither value is computed on this side.
        ''' </summary>
        Public Function GetSettleDate(ByVal v_dtTradeDate As Date, ByVal v_sStockCode As String) As Date
            Dim inValue As RS_MelbeVel.GetSettleDateRequest = New RS_MelbeVel.GetSettleDateRequest
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_MelbeVel.GetSettleDateResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetSettleDate(inValue)
            Return retVal.GetSettleDateResult
        End Function
        
        ''' <summary>
        ''' Passes the exchange lookup request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetExchangeByStockCode(ByVal request As RS_MelbeVel.GetExchangeByStockCodeRequest) As RS_MelbeVel.GetExchangeByStockCodeResponse Implements RS_MelbeVel.IMelbeVelService.GetExchangeByStockCode
            Return MyBase.Channel.GetExchangeByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns a single String for one stock code, read from the reply.
        ''' </summary>
        Public Function GetExchangeByStockCode(ByVal v_sStockCode As String) As String
            Dim inValue As RS_MelbeVel.GetExchangeByStockCodeRequest = New RS_MelbeVel.GetExchangeByStockCodeRequest
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_MelbeVel.GetExchangeByStockCodeResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetExchangeByStockCode(inValue)
            Return retVal.GetExchangeByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the all-fund average cost request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAvgCostSCByAllFundDateStock(ByVal request As RS_MelbeVel.GetAvgCostSCByAllFundDateStockRequest) As RS_MelbeVel.GetAvgCostSCByAllFundDateStockResponse Implements RS_MelbeVel.IMelbeVelService.GetAvgCostSCByAllFundDateStock
            Return MyBase.Channel.GetAvgCostSCByAllFundDateStock(request)
        End Function
        
        ''' <summary>
        ''' All three average cost calls take a Date first. This form needs just the stock code,
        ''' while the next adds a fund code between the date and the stock.
        ''' </summary>
        Public Function GetAvgCostSCByAllFundDateStock(ByVal v_dtDate As Date, ByVal v_sStockCode As String) As Double
            Dim inValue As RS_MelbeVel.GetAvgCostSCByAllFundDateStockRequest = New RS_MelbeVel.GetAvgCostSCByAllFundDateStockRequest
            inValue.v_dtDate = v_dtDate
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_MelbeVel.GetAvgCostSCByAllFundDateStockResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetAvgCostSCByAllFundDateStock(inValue)
            Return retVal.GetAvgCostSCByAllFundDateStockResult
        End Function
        
        ''' <summary>
        ''' Passes the fund-level average cost request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAvgCostSCByDateFundStock(ByVal request As RS_MelbeVel.GetAvgCostSCByDateFundStockRequest) As RS_MelbeVel.GetAvgCostSCByDateFundStockResponse Implements RS_MelbeVel.IMelbeVelService.GetAvgCostSCByDateFundStock
            Return MyBase.Channel.GetAvgCostSCByDateFundStock(request)
        End Function
        
        ''' <summary>
        ''' Takes a Date, then the fund code, then the stock code. Both codes are strings, so a swap
        ''' compiles.
        ''' </summary>
        Public Function GetAvgCostSCByDateFundStock(ByVal v_dtDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Double
            Dim inValue As RS_MelbeVel.GetAvgCostSCByDateFundStockRequest = New RS_MelbeVel.GetAvgCostSCByDateFundStockRequest
            inValue.v_dtDate = v_dtDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_MelbeVel.GetAvgCostSCByDateFundStockResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetAvgCostSCByDateFundStock(inValue)
            Return retVal.GetAvgCostSCByDateFundStockResult
        End Function
        
        ''' <summary>
        ''' Forwards the fund group average cost request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAvgCostFCEQT_ByDateFundGrpStock(ByVal request As RS_MelbeVel.GetAvgCostFCEQT_ByDateFundGrpStockRequest) As RS_MelbeVel.GetAvgCostFCEQT_ByDateFundGrpStockResponse Implements RS_MelbeVel.IMelbeVelService.GetAvgCostFCEQT_ByDateFundGrpStock
            Return MyBase.Channel.GetAvgCostFCEQT_ByDateFundGrpStock(request)
        End Function
        
        ''' <summary>
        ''' Puts a fund group code where the previous form has a fund code, and names its Date
        ''' v_dtHistoryDate.
        ''' </summary>
        Public Function GetAvgCostFCEQT_ByDateFundGrpStock(ByVal v_dtHistoryDate As Date, ByVal v_sFundGrpCode As String, ByVal v_sStockCode As String) As Double
            Dim inValue As RS_MelbeVel.GetAvgCostFCEQT_ByDateFundGrpStockRequest = New RS_MelbeVel.GetAvgCostFCEQT_ByDateFundGrpStockRequest
            inValue.v_dtHistoryDate = v_dtHistoryDate
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_MelbeVel.GetAvgCostFCEQT_ByDateFundGrpStockResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetAvgCostFCEQT_ByDateFundGrpStock(inValue)
            Return retVal.GetAvgCostFCEQT_ByDateFundGrpStockResult
        End Function
        
        ''' <summary>
        ''' Passes the fund-stock-CP request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoEqtPositionTrnByFundStockCP(ByVal request As RS_MelbeVel.GetFoEqtPositionTrnByFundStockCPRequest) As RS_MelbeVel.GetFoEqtPositionTrnByFundStockCPResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtPositionTrnByFundStockCP
            Return MyBase.Channel.GetFoEqtPositionTrnByFundStockCP(request)
        End Function
        
        ''' <summary>
        ''' Takes three strings in the order fund code, stock code, CP code.
        ''' </summary>
        Public Function GetFoEqtPositionTrnByFundStockCP(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sCPCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtPositionTrnByFundStockCPRequest = New RS_MelbeVel.GetFoEqtPositionTrnByFundStockCPRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sCPCode = v_sCPCode
            Dim retVal As RS_MelbeVel.GetFoEqtPositionTrnByFundStockCPResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtPositionTrnByFundStockCP(inValue)
            Return retVal.GetFoEqtPositionTrnByFundStockCPResult
        End Function
        
        ''' <summary>
        ''' Forwards the fund value request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetNAVByFund(ByVal request As RS_MelbeVel.GetNAVByFundRequest) As RS_MelbeVel.GetNAVByFundResponse Implements RS_MelbeVel.IMelbeVelService.GetNAVByFund
            Return MyBase.Channel.GetNAVByFund(request)
        End Function
        
        ''' <summary>
        ''' Returns a Double for one fund code. GetTotalNAVByFundGrpDate takes a date and a fund
        ''' group instead.
        ''' </summary>
        Public Function GetNAVByFund(ByVal v_sFundCode As String) As Double
            Dim inValue As RS_MelbeVel.GetNAVByFundRequest = New RS_MelbeVel.GetNAVByFundRequest
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As RS_MelbeVel.GetNAVByFundResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetNAVByFund(inValue)
            Return retVal.GetNAVByFundResult
        End Function
        
        ''' <summary>
        ''' Passes the fund exposure request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetBrokerExpoByFund(ByVal request As RS_MelbeVel.GetBrokerExpoByFundRequest) As RS_MelbeVel.GetBrokerExpoByFundResponse Implements RS_MelbeVel.IMelbeVelService.GetBrokerExpoByFund
            Return MyBase.Channel.GetBrokerExpoByFund(request)
        End Function
        
        ''' <summary>
        ''' Takes the fund code, the product type, then StartDate and EndDate. The two Dates have
        ''' the same type, so passing them reversed compiles, and nothing here compares them before
        ''' sending.
        ''' </summary>
        Public Function GetBrokerExpoByFund(ByVal FundCode As String, ByVal ProductType As String, ByVal StartDate As Date, ByVal EndDate As Date) As DsProGenBo.pLorvoVexPositionTrnFundBrokerExpDataTable
            Dim inValue As RS_MelbeVel.GetBrokerExpoByFundRequest = New RS_MelbeVel.GetBrokerExpoByFundRequest
            inValue.FundCode = FundCode
            inValue.ProductType = ProductType
            inValue.StartDate = StartDate
            inValue.EndDate = EndDate
            Dim retVal As RS_MelbeVel.GetBrokerExpoByFundResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetBrokerExpoByFund(inValue)
            Return retVal.GetBrokerExpoByFundResult
        End Function
        
        ''' <summary>
        ''' Forwards the company exposure request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetBrokerExpoByCompany(ByVal request As RS_MelbeVel.GetBrokerExpoByCompanyRequest) As RS_MelbeVel.GetBrokerExpoByCompanyResponse Implements RS_MelbeVel.IMelbeVelService.GetBrokerExpoByCompany
            Return MyBase.Channel.GetBrokerExpoByCompany(request)
        End Function
        
        ''' <summary>
        ''' Matches GetBrokerExpoByFund without the fund code, and returns
        ''' pLorvoVexPositionTrnComBrokerExpDataTable from DsProGenBo.
        ''' </summary>
        Public Function GetBrokerExpoByCompany(ByVal ProductType As String, ByVal StartDate As Date, ByVal EndDate As Date) As DsProGenBo.pLorvoVexPositionTrnComBrokerExpDataTable
            Dim inValue As RS_MelbeVel.GetBrokerExpoByCompanyRequest = New RS_MelbeVel.GetBrokerExpoByCompanyRequest
            inValue.ProductType = ProductType
            inValue.StartDate = StartDate
            inValue.EndDate = EndDate
            Dim retVal As RS_MelbeVel.GetBrokerExpoByCompanyResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetBrokerExpoByCompany(inValue)
            Return retVal.GetBrokerExpoByCompanyResult
        End Function
        
        ''' <summary>
        ''' Passes the Allo lookup request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetFoEqtOrderDataByStockCode_Allo_CD(ByVal request As RS_MelbeVel.GetFoEqtOrderDataByStockCode_Allo_CDRequest) As RS_MelbeVel.GetFoEqtOrderDataByStockCode_Allo_CDResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtOrderDataByStockCode_Allo_CD
            Return MyBase.Channel.GetFoEqtOrderDataByStockCode_Allo_CD(request)
        End Function
        
        ''' <summary>
        ''' The Allo form of the single-stock-code lookups.
        ''' </summary>
        Public Function GetFoEqtOrderDataByStockCode_Allo_CD(ByVal v_strStockCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtOrderDataByStockCode_Allo_CDRequest = New RS_MelbeVel.GetFoEqtOrderDataByStockCode_Allo_CDRequest
            inValue.v_strStockCode = v_strStockCode
            Dim retVal As RS_MelbeVel.GetFoEqtOrderDataByStockCode_Allo_CDResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtOrderDataByStockCode_Allo_CD(inValue)
            Return retVal.GetFoEqtOrderDataByStockCode_Allo_CDResult
        End Function
        
        ''' <summary>
        ''' Forwards the empty order stock list request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoEqtOrderStockList_CD(ByVal request As RS_MelbeVel.GetFoEqtOrderStockList_CDRequest) As RS_MelbeVel.GetFoEqtOrderStockList_CDResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtOrderStockList_CD
            Return MyBase.Channel.GetFoEqtOrderStockList_CD(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments and returns the shared stock list type.
        ''' </summary>
        Public Function GetFoEqtOrderStockList_CD() As DsProEqtFo.pv_FoEqtPositionTrnSecurityCalsavoSelectDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtOrderStockList_CDRequest = New RS_MelbeVel.GetFoEqtOrderStockList_CDRequest
            Dim retVal As RS_MelbeVel.GetFoEqtOrderStockList_CDResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtOrderStockList_CD(inValue)
            Return retVal.GetFoEqtOrderStockList_CDResult
        End Function
        
        ''' <summary>
        ''' Passes the order-group request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoEqtPositionTrnByOrdGrpID_OmnibusFundGrpCode(ByVal request As RS_MelbeVel.GetFoEqtPositionTrnByOrdGrpID_OmnibusFundGrpCodeRequest) As RS_MelbeVel.GetFoEqtPositionTrnByOrdGrpID_OmnibusFundGrpCodeResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtPositionTrnByOrdGrpID_OmnibusFundGrpCode
            Return MyBase.Channel.GetFoEqtPositionTrnByOrdGrpID_OmnibusFundGrpCode(request)
        End Function
        
        ''' <summary>
        ''' Uses the same argument pair as the history lookup
        ''' GetFoEqtPositionTrnHstByOrdGrpID_OmnibusFundGrpCode, but returns current
        ''' FoEqtPositionTrnDataTable rows.
        ''' </summary>
        Public Function GetFoEqtPositionTrnByOrdGrpID_OmnibusFundGrpCode(ByVal v_sOrderGrpID As String, ByVal v_sOmnibusFundGrpCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtPositionTrnByOrdGrpID_OmnibusFundGrpCodeRequest = New RS_MelbeVel.GetFoEqtPositionTrnByOrdGrpID_OmnibusFundGrpCodeRequest
            inValue.v_sOrderGrpID = v_sOrderGrpID
            inValue.v_sOmnibusFundGrpCode = v_sOmnibusFundGrpCode
            Dim retVal As RS_MelbeVel.GetFoEqtPositionTrnByOrdGrpID_OmnibusFundGrpCodeResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtPositionTrnByOrdGrpID_OmnibusFundGrpCode(inValue)
            Return retVal.GetFoEqtPositionTrnByOrdGrpID_OmnibusFundGrpCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the order-group request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetFoEqtOrderDataByOrdGrpID(ByVal request As RS_MelbeVel.GetFoEqtOrderDataByOrdGrpIDRequest) As RS_MelbeVel.GetFoEqtOrderDataByOrdGrpIDResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtOrderDataByOrdGrpID
            Return MyBase.Channel.GetFoEqtOrderDataByOrdGrpID(request)
        End Function
        
        ''' <summary>
        ''' The parameter is named OrderGrpID with no prefix, and the request field uses the same
        ''' name.
        ''' </summary>
        Public Function GetFoEqtOrderDataByOrdGrpID(ByVal OrderGrpID As String) As DsProEqtFo.FoEqtPositionTrnDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtOrderDataByOrdGrpIDRequest = New RS_MelbeVel.GetFoEqtOrderDataByOrdGrpIDRequest
            inValue.OrderGrpID = OrderGrpID
            Dim retVal As RS_MelbeVel.GetFoEqtOrderDataByOrdGrpIDResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtOrderDataByOrdGrpID(inValue)
            Return retVal.GetFoEqtOrderDataByOrdGrpIDResult
        End Function
        
        ''' <summary>
        ''' Passes the clearing fee request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCalClearingFee(ByVal request As RS_MelbeVel.GetCalClearingFeeRequest) As RS_MelbeVel.GetCalClearingFeeResponse Implements RS_MelbeVel.IMelbeVelService.GetCalClearingFee
            Return MyBase.Channel.GetCalClearingFee(request)
        End Function
        
        ''' <summary>
        ''' Takes the method, CP code, stock code, two Double amounts (transaction then total) and
        ''' the settlement currency. GetCalStampDutyFee uses the same order but inserts an exchange
        ''' rate before the currency.
        ''' </summary>
        Public Function GetCalClearingFee(ByVal v_sMethod As String, ByVal v_sCPCode As String, ByVal StockCode As String, ByVal TranAmount As Double, ByVal TotalTranAmount As Double, ByVal v_sSettCurr As String) As Double
            Dim inValue As RS_MelbeVel.GetCalClearingFeeRequest = New RS_MelbeVel.GetCalClearingFeeRequest
            inValue.v_sMethod = v_sMethod
            inValue.v_sCPCode = v_sCPCode
            inValue.StockCode = StockCode
            inValue.TranAmount = TranAmount
            inValue.TotalTranAmount = TotalTranAmount
            inValue.v_sSettCurr = v_sSettCurr
            Dim retVal As RS_MelbeVel.GetCalClearingFeeResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetCalClearingFee(inValue)
            Return retVal.GetCalClearingFeeResult
        End Function
        
        ''' <summary>
        ''' Forwards the stamp duty request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCalStampDutyFee(ByVal request As RS_MelbeVel.GetCalStampDutyFeeRequest) As RS_MelbeVel.GetCalStampDutyFeeResponse Implements RS_MelbeVel.IMelbeVelService.GetCalStampDutyFee
            Return MyBase.Channel.GetCalStampDutyFee(request)
        End Function
        
        ''' <summary>
        ''' The same as GetCalClearingFee plus v_dExchgRate. A call copied from the clearing fee
        ''' form fails to compile until that extra Double is added before v_sSettCurr.
        ''' </summary>
        Public Function GetCalStampDutyFee(ByVal v_sMethod As String, ByVal v_sCPCode As String, ByVal StockCode As String, ByVal TranAmount As Double, ByVal TotalTranAmount As Double, ByVal v_dExchgRate As Double, ByVal v_sSettCurr As String) As Double
            Dim inValue As RS_MelbeVel.GetCalStampDutyFeeRequest = New RS_MelbeVel.GetCalStampDutyFeeRequest
            inValue.v_sMethod = v_sMethod
            inValue.v_sCPCode = v_sCPCode
            inValue.StockCode = StockCode
            inValue.TranAmount = TranAmount
            inValue.TotalTranAmount = TotalTranAmount
            inValue.v_dExchgRate = v_dExchgRate
            inValue.v_sSettCurr = v_sSettCurr
            Dim retVal As RS_MelbeVel.GetCalStampDutyFeeResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetCalStampDutyFee(inValue)
            Return retVal.GetCalStampDutyFeeResult
        End Function
        
        ''' <summary>
        ''' Passes the brokerage fee request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCalBrokerageFee(ByVal request As RS_MelbeVel.GetCalBrokerageFeeRequest) As RS_MelbeVel.GetCalBrokerageFeeResponse Implements RS_MelbeVel.IMelbeVelService.GetCalBrokerageFee
            Return MyBase.Channel.GetCalBrokerageFee(request)
        End Function
        
        ''' <summary>
        ''' Unlike the clearing fee and stamp duty forms, this puts FundCode and StockCode before
        ''' CPCode. Because all three are strings, reusing the other methods' argument order
        ''' compiles and sends the codes in the wrong fields.
        ''' </summary>
        Public Function GetCalBrokerageFee(ByVal v_sMethod As String, ByVal FundCode As String, ByVal StockCode As String, ByVal CPCode As String, ByVal MarriedDeal As String, ByVal MarriedDealRate As Double, ByVal TranAmount As Double, ByVal TotalTranAmount As Double, ByVal v_dUnit As Double, ByVal v_sSettCurr As String) As Double
            Dim inValue As RS_MelbeVel.GetCalBrokerageFeeRequest = New RS_MelbeVel.GetCalBrokerageFeeRequest
            inValue.v_sMethod = v_sMethod
            inValue.FundCode = FundCode
            inValue.StockCode = StockCode
            inValue.CPCode = CPCode
            inValue.MarriedDeal = MarriedDeal
            inValue.MarriedDealRate = MarriedDealRate
            inValue.TranAmount = TranAmount
            inValue.TotalTranAmount = TotalTranAmount
            ' v_dUnit is one of four Doubles here. MarriedDealRate, TranAmount and TotalTranAmount
            ' come before it.
            inValue.v_dUnit = v_dUnit
            inValue.v_sSettCurr = v_sSettCurr
            Dim retVal As RS_MelbeVel.GetCalBrokerageFeeResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetCalBrokerageFee(inValue)
            Return retVal.GetCalBrokerageFeeResult
        End Function
        
        ''' <summary>
        ''' Forwards the VATF request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCalVATF(ByVal request As RS_MelbeVel.GetCalVATFRequest) As RS_MelbeVel.GetCalVATFResponse Implements RS_MelbeVel.IMelbeVelService.GetCalVATF
            Return MyBase.Channel.GetCalVATF(request)
        End Function
        
        ''' <summary>
        ''' GetCalVATF and GetCalSalesTax have identical parameter lists, so calling one in place of
        ''' the other compiles. The method name is what separates them.
        ''' </summary>
        Public Function GetCalVATF(ByVal v_sMethod As String, ByVal v_sCPCode As String, ByVal v_sStockCode As String, ByVal v_dTranAmt As Double, ByVal v_dTotTranAmt As Double, ByVal v_sSettCur As String) As Double
            Dim inValue As RS_MelbeVel.GetCalVATFRequest = New RS_MelbeVel.GetCalVATFRequest
            inValue.v_sMethod = v_sMethod
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dTranAmt = v_dTranAmt
            inValue.v_dTotTranAmt = v_dTotTranAmt
            inValue.v_sSettCur = v_sSettCur
            Dim retVal As RS_MelbeVel.GetCalVATFResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetCalVATF(inValue)
            Return retVal.GetCalVATFResult
        End Function
        
        ''' <summary>
        ''' Passes the sales tax request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCalSalesTax(ByVal request As RS_MelbeVel.GetCalSalesTaxRequest) As RS_MelbeVel.GetCalSalesTaxResponse Implements RS_MelbeVel.IMelbeVelService.GetCalSalesTax
            Return MyBase.Channel.GetCalSalesTax(request)
        End Function
        
        ''' <summary>
        ''' Uses the same six arguments in the same order as GetCalVATF, returning the reply's
        ''' Double.
        ''' </summary>
        Public Function GetCalSalesTax(ByVal v_sMethod As String, ByVal v_sCPCode As String, ByVal v_sStockCode As String, ByVal v_dTranAmt As Double, ByVal v_dTotTranAmt As Double, ByVal v_sSettCur As String) As Double
            Dim inValue As RS_MelbeVel.GetCalSalesTaxRequest = New RS_MelbeVel.GetCalSalesTaxRequest
            inValue.v_sMethod = v_sMethod
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dTranAmt = v_dTranAmt
            inValue.v_dTotTranAmt = v_dTotTranAmt
            inValue.v_sSettCur = v_sSettCur
            Dim retVal As RS_MelbeVel.GetCalSalesTaxResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetCalSalesTax(inValue)
            Return retVal.GetCalSalesTaxResult
        End Function
        
        ''' <summary>
        ''' Forwards the levy request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCalTransactionLevy(ByVal request As RS_MelbeVel.GetCalTransactionLevyRequest) As RS_MelbeVel.GetCalTransactionLevyResponse Implements RS_MelbeVel.IMelbeVelService.GetCalTransactionLevy
            Return MyBase.Channel.GetCalTransactionLevy(request)
        End Function
        
        ''' <summary>
        ''' Matches the VATF and sales tax arguments with v_sBuySell added in front, so the method
        ''' becomes the second string, not the first.
        ''' </summary>
        Public Function GetCalTransactionLevy(ByVal v_sBuySell As String, ByVal v_sMethod As String, ByVal v_sCPCode As String, ByVal v_sStockCode As String, ByVal v_dTranAmt As Double, ByVal v_dTotTranAmt As Double, ByVal v_sSettCur As String) As Double
            Dim inValue As RS_MelbeVel.GetCalTransactionLevyRequest = New RS_MelbeVel.GetCalTransactionLevyRequest
            inValue.v_sBuySell = v_sBuySell
            inValue.v_sMethod = v_sMethod
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dTranAmt = v_dTranAmt
            inValue.v_dTotTranAmt = v_dTotTranAmt
            inValue.v_sSettCur = v_sSettCur
            Dim retVal As RS_MelbeVel.GetCalTransactionLevyResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetCalTransactionLevy(inValue)
            Return retVal.GetCalTransactionLevyResult
        End Function
        
        ''' <summary>
        ''' Passes the status request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetManagerAlloBreach_CD(ByVal request As RS_MelbeVel.GetManagerAlloBreach_CDRequest) As RS_MelbeVel.GetManagerAlloBreach_CDResponse Implements RS_MelbeVel.IMelbeVelService.GetManagerAlloBreach_CD
            Return MyBase.Channel.GetManagerAlloBreach_CD(request)
        End Function
        
        ''' <summary>
        ''' Takes one status string, v_strStatus. GetFoEqtPositionTrnByStatus takes a status too,
        ''' under the name v_Status.
        ''' </summary>
        Public Function GetManagerAlloBreach_CD(ByVal v_strStatus As String) As DsProEqtFo.FoEqtPositionTrnDataTable
            Dim inValue As RS_MelbeVel.GetManagerAlloBreach_CDRequest = New RS_MelbeVel.GetManagerAlloBreach_CDRequest
            inValue.v_strStatus = v_strStatus
            Dim retVal As RS_MelbeVel.GetManagerAlloBreach_CDResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetManagerAlloBreach_CD(inValue)
            Return retVal.GetManagerAlloBreach_CDResult
        End Function
        
        ''' <summary>
        ''' Forwards the fund group value request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTotalNAVByFundGrpDate(ByVal request As RS_MelbeVel.GetTotalNAVByFundGrpDateRequest) As RS_MelbeVel.GetTotalNAVByFundGrpDateResponse Implements RS_MelbeVel.IMelbeVelService.GetTotalNAVByFundGrpDate
            Return MyBase.Channel.GetTotalNAVByFundGrpDate(request)
        End Function
        
        ''' <summary>
        ''' Takes a Date first, then the fund group code, and returns a Double.
        ''' </summary>
        Public Function GetTotalNAVByFundGrpDate(ByVal v_dtValueDate As Date, ByVal v_strFundGrpCode As String) As Double
            Dim inValue As RS_MelbeVel.GetTotalNAVByFundGrpDateRequest = New RS_MelbeVel.GetTotalNAVByFundGrpDateRequest
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_strFundGrpCode = v_strFundGrpCode
            Dim retVal As RS_MelbeVel.GetTotalNAVByFundGrpDateResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetTotalNAVByFundGrpDate(inValue)
            Return retVal.GetTotalNAVByFundGrpDateResult
        End Function
        
        ''' <summary>
        ''' Passes the fund-date request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetNAVTWRRByFundDate(ByVal request As RS_MelbeVel.GetNAVTWRRByFundDateRequest) As RS_MelbeVel.GetNAVTWRRByFundDateResponse Implements RS_MelbeVel.IMelbeVelService.GetNAVTWRRByFundDate
            Return MyBase.Channel.GetNAVTWRRByFundDate(request)
        End Function
        
        ''' <summary>
        ''' Takes a Date, then the fund code, and returns LorvoVexNavTwrrHstDataTable from
        ''' DsProGenBo.
        ''' </summary>
        Public Function GetNAVTWRRByFundDate(ByVal v_dtValueDate As Date, ByVal v_strFundCode As String) As DsProGenBo.LorvoVexNavTwrrHstDataTable
            Dim inValue As RS_MelbeVel.GetNAVTWRRByFundDateRequest = New RS_MelbeVel.GetNAVTWRRByFundDateRequest
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_strFundCode = v_strFundCode
            Dim retVal As RS_MelbeVel.GetNAVTWRRByFundDateResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetNAVTWRRByFundDate(inValue)
            Return retVal.GetNAVTWRRByFundDateResult
        End Function
        
        ''' <summary>
        ''' Forwards the status request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetFoEqtPositionTrnByStatus(ByVal request As RS_MelbeVel.GetFoEqtPositionTrnByStatusRequest) As RS_MelbeVel.GetFoEqtPositionTrnByStatusResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtPositionTrnByStatus
            Return MyBase.Channel.GetFoEqtPositionTrnByStatus(request)
        End Function
        
        ''' <summary>
        ''' Returns FoEqtPositionTrnDataTable rows for one status string.
        ''' </summary>
        Public Function GetFoEqtPositionTrnByStatus(ByVal v_Status As String) As DsProEqtFo.FoEqtPositionTrnDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtPositionTrnByStatusRequest = New RS_MelbeVel.GetFoEqtPositionTrnByStatusRequest
            inValue.v_Status = v_Status
            Dim retVal As RS_MelbeVel.GetFoEqtPositionTrnByStatusResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtPositionTrnByStatus(inValue)
            Return retVal.GetFoEqtPositionTrnByStatusResult
        End Function
        
        ''' <summary>
        ''' Passes the empty breach request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetManagerBreachOrderRequest_CD(ByVal request As RS_MelbeVel.GetManagerBreachOrderRequest_CDRequest) As RS_MelbeVel.GetManagerBreachOrderRequest_CDResponse Implements RS_MelbeVel.IMelbeVelService.GetManagerBreachOrderRequest_CD
            Return MyBase.Channel.GetManagerBreachOrderRequest_CD(request)
        End Function
        
        ''' <summary>
        ''' Builds an empty request and returns FoEqtPositionTrnDataTable.
        ''' </summary>
        Public Function GetManagerBreachOrderRequest_CD() As DsProEqtFo.FoEqtPositionTrnDataTable
            Dim inValue As RS_MelbeVel.GetManagerBreachOrderRequest_CDRequest = New RS_MelbeVel.GetManagerBreachOrderRequest_CDRequest
            Dim retVal As RS_MelbeVel.GetManagerBreachOrderRequest_CDResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetManagerBreachOrderRequest_CD(inValue)
            Return retVal.GetManagerBreachOrderRequest_CDResult
        End Function
        
        ''' <summary>
        ''' Forwards the allocated holding request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetStockAllocatedHolding(ByVal request As RS_MelbeVel.GetStockAllocatedHoldingRequest) As RS_MelbeVel.GetStockAllocatedHoldingResponse Implements RS_MelbeVel.IMelbeVelService.GetStockAllocatedHolding
            Return MyBase.Channel.GetStockAllocatedHolding(request)
        End Function
        
        ''' <summary>
        ''' Takes the stock code, then the transaction code, then the fund code. The fund code comes
        ''' last here, unlike in most fund-and-stock calls.
        ''' </summary>
        Public Function GetStockAllocatedHolding(ByVal v_strStockCode As String, ByVal v_strTrnCode As String, ByVal v_strFundCode As String) As Double
            Dim inValue As RS_MelbeVel.GetStockAllocatedHoldingRequest = New RS_MelbeVel.GetStockAllocatedHoldingRequest
            inValue.v_strStockCode = v_strStockCode
            inValue.v_strTrnCode = v_strTrnCode
            inValue.v_strFundCode = v_strFundCode
            Dim retVal As RS_MelbeVel.GetStockAllocatedHoldingResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetStockAllocatedHolding(inValue)
            Return retVal.GetStockAllocatedHoldingResult
        End Function
        
        ''' <summary>
        ''' Passes the manager request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetFundsByManager(ByVal request As RS_MelbeVel.GetFundsByManagerRequest) As RS_MelbeVel.GetFundsByManagerResponse Implements RS_MelbeVel.IMelbeVelService.GetFundsByManager
            Return MyBase.Channel.GetFundsByManager(request)
        End Function
        
        ''' <summary>
        ''' Returns an untyped DataTable of funds for one manager string. The fund group and
        ''' strategy forms below return untyped tables too.
        ''' </summary>
        Public Function GetFundsByManager(ByVal v_strManager As String) As System.Data.DataTable
            Dim inValue As RS_MelbeVel.GetFundsByManagerRequest = New RS_MelbeVel.GetFundsByManagerRequest
            inValue.v_strManager = v_strManager
            Dim retVal As RS_MelbeVel.GetFundsByManagerResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFundsByManager(inValue)
            Return retVal.GetFundsByManagerResult
        End Function
        
        ''' <summary>
        ''' Forwards the fund group request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetFundsByFundGrp(ByVal request As RS_MelbeVel.GetFundsByFundGrpRequest) As RS_MelbeVel.GetFundsByFundGrpResponse Implements RS_MelbeVel.IMelbeVelService.GetFundsByFundGrp
            Return MyBase.Channel.GetFundsByFundGrp(request)
        End Function
        
        ''' <summary>
        ''' Takes one fund group string, v_sFundGrp, and returns an untyped table.
        ''' </summary>
        Public Function GetFundsByFundGrp(ByVal v_sFundGrp As String) As System.Data.DataTable
            Dim inValue As RS_MelbeVel.GetFundsByFundGrpRequest = New RS_MelbeVel.GetFundsByFundGrpRequest
            inValue.v_sFundGrp = v_sFundGrp
            Dim retVal As RS_MelbeVel.GetFundsByFundGrpResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFundsByFundGrp(inValue)
            Return retVal.GetFundsByFundGrpResult
        End Function
        
        ''' <summary>
        ''' Passes the strategy request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetFundsByStrategy(ByVal request As RS_MelbeVel.GetFundsByStrategyRequest) As RS_MelbeVel.GetFundsByStrategyResponse Implements RS_MelbeVel.IMelbeVelService.GetFundsByStrategy
            Return MyBase.Channel.GetFundsByStrategy(request)
        End Function
        
        ''' <summary>
        ''' Takes one strategy string and returns an untyped table.
        ''' </summary>
        Public Function GetFundsByStrategy(ByVal v_sStrategy As String) As System.Data.DataTable
            Dim inValue As RS_MelbeVel.GetFundsByStrategyRequest = New RS_MelbeVel.GetFundsByStrategyRequest
            inValue.v_sStrategy = v_sStrategy
            Dim retVal As RS_MelbeVel.GetFundsByStrategyResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFundsByStrategy(inValue)
            Return retVal.GetFundsByStrategyResult
        End Function
        
        ''' <summary>
        ''' Forwards the stock details request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetStockDetails(ByVal request As RS_MelbeVel.GetStockDetailsRequest) As RS_MelbeVel.GetStockDetailsResponse Implements RS_MelbeVel.IMelbeVelService.GetStockDetails
            Return MyBase.Channel.GetStockDetails(request)
        End Function
        
        ''' <summary>
        ''' Takes the stock code, then the transaction mode, and returns an untyped table.
        ''' </summary>
        Public Function GetStockDetails(ByVal v_strStockCode As String, ByVal v_strTranMode As String) As System.Data.DataTable
            Dim inValue As RS_MelbeVel.GetStockDetailsRequest = New RS_MelbeVel.GetStockDetailsRequest
            inValue.v_strStockCode = v_strStockCode
            inValue.v_strTranMode = v_strTranMode
            Dim retVal As RS_MelbeVel.GetStockDetailsResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetStockDetails(inValue)
            Return retVal.GetStockDetailsResult
        End Function
        
        ''' <summary>
        ''' Passes the seven-field limit request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLatestLimitEngine(ByVal request As RS_MelbeVel.GetLatestLimitEngineRequest) As RS_MelbeVel.GetLatestLimitEngineResponse Implements RS_MelbeVel.IMelbeVelService.GetLatestLimitEngine
            Return MyBase.Channel.GetLatestLimitEngine(request)
        End Function
        
        ''' <summary>
        ''' Takes two strings for transaction mode and order allocation, a Double price, the stock
        ''' code, an untyped table, then the Booleans v_bSaveCheck and v_bAmendment. The two
        ''' Booleans are adjacent, so swapping their values compiles.
        ''' </summary>
        Public Function GetLatestLimitEngine(ByVal v_strTranMode As String, ByVal v_strOrderAllo As String, ByVal v_dPrice As Double, ByVal v_strStockCode As String, ByVal v_DT As System.Data.DataTable, ByVal v_bSaveCheck As Boolean, ByVal v_bAmendment As Boolean) As System.Data.DataTable
            Dim inValue As RS_MelbeVel.GetLatestLimitEngineRequest = New RS_MelbeVel.GetLatestLimitEngineRequest
            inValue.v_strTranMode = v_strTranMode
            inValue.v_strOrderAllo = v_strOrderAllo
            inValue.v_dPrice = v_dPrice
            inValue.v_strStockCode = v_strStockCode
            inValue.v_DT = v_DT
            inValue.v_bSaveCheck = v_bSaveCheck
            inValue.v_bAmendment = v_bAmendment
            Dim retVal As RS_MelbeVel.GetLatestLimitEngineResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetLatestLimitEngine(inValue)
            Return retVal.GetLatestLimitEngineResult
        End Function
        
        ''' <summary>
        ''' Forwards the single-row limit request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLatestLimitEngineSingleRow(ByVal request As RS_MelbeVel.GetLatestLimitEngineSingleRowRequest) As RS_MelbeVel.GetLatestLimitEngineSingleRowResponse Implements RS_MelbeVel.IMelbeVelService.GetLatestLimitEngineSingleRow
            Return MyBase.Channel.GetLatestLimitEngineSingleRow(request)
        End Function
        
        ''' <summary>
        ''' GetLatestLimitEngineSingleRow and GetLatestLimitEngineSingleRow_Batch share this exact
        ''' parameter list, so the compiler accepts either in the other's place.
        ''' </summary>
        Public Function GetLatestLimitEngineSingleRow(ByVal v_DT As System.Data.DataTable, ByVal v_sFundCode As String, ByVal v_sStockCode As String) As System.Data.DataTable
            Dim inValue As RS_MelbeVel.GetLatestLimitEngineSingleRowRequest = New RS_MelbeVel.GetLatestLimitEngineSingleRowRequest
            inValue.v_DT = v_DT
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_MelbeVel.GetLatestLimitEngineSingleRowResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetLatestLimitEngineSingleRow(inValue)
            Return retVal.GetLatestLimitEngineSingleRowResult
        End Function
        
        ''' <summary>
        ''' Passes the batch request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLatestLimitEngineSingleRow_Batch(ByVal request As RS_MelbeVel.GetLatestLimitEngineSingleRow_BatchRequest) As RS_MelbeVel.GetLatestLimitEngineSingleRow_BatchResponse Implements RS_MelbeVel.IMelbeVelService.GetLatestLimitEngineSingleRow_Batch
            Return MyBase.Channel.GetLatestLimitEngineSingleRow_Batch(request)
        End Function
        
        ''' <summary>
        ''' Takes the same table, fund code and stock code as the single-row form and returns an
        ''' untyped table.
        ''' </summary>
        Public Function GetLatestLimitEngineSingleRow_Batch(ByVal v_DT As System.Data.DataTable, ByVal v_sFundCode As String, ByVal v_sStockCode As String) As System.Data.DataTable
            Dim inValue As RS_MelbeVel.GetLatestLimitEngineSingleRow_BatchRequest = New RS_MelbeVel.GetLatestLimitEngineSingleRow_BatchRequest
            inValue.v_DT = v_DT
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_MelbeVel.GetLatestLimitEngineSingleRow_BatchResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetLatestLimitEngineSingleRow_Batch(inValue)
            Return retVal.GetLatestLimitEngineSingleRow_BatchResult
        End Function
        
        ''' <summary>
        ''' Forwards the valid brokers request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFundValidBrokers(ByVal request As RS_MelbeVel.GetFundValidBrokersRequest) As RS_MelbeVel.GetFundValidBrokersResponse Implements RS_MelbeVel.IMelbeVelService.GetFundValidBrokers
            Return MyBase.Channel.GetFundValidBrokers(request)
        End Function
        
        ''' <summary>
        ''' Takes four strings, v_UID, v_sManagerStrategy, v_sFundORStrategy and v_sExchange. Any
        ''' order compiles, so positional callers must keep this one.
        ''' </summary>
        Public Function GetFundValidBrokers(ByVal v_UID As String, ByVal v_sManagerStrategy As String, ByVal v_sFundORStrategy As String, ByVal v_sExchange As String) As System.Data.DataTable
            Dim inValue As RS_MelbeVel.GetFundValidBrokersRequest = New RS_MelbeVel.GetFundValidBrokersRequest
            inValue.v_UID = v_UID
            inValue.v_sManagerStrategy = v_sManagerStrategy
            inValue.v_sFundORStrategy = v_sFundORStrategy
            inValue.v_sExchange = v_sExchange
            Dim retVal As RS_MelbeVel.GetFundValidBrokersResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFundValidBrokers(inValue)
            Return retVal.GetFundValidBrokersResult
        End Function
        
        ''' <summary>
        ''' Passes the multi-fund breach request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLimitBreachesMultiFund(ByVal request As RS_MelbeVel.GetLimitBreachesMultiFundRequest) As RS_MelbeVel.GetLimitBreachesMultiFundResponse Implements RS_MelbeVel.IMelbeVelService.GetLimitBreachesMultiFund
            Return MyBase.Channel.GetLimitBreachesMultiFund(request)
        End Function
        
        ''' <summary>
        ''' Takes the table, the stock code, the transaction mode, a Double order price and the
        ''' order allocation string.
        ''' </summary>
        Public Function GetLimitBreachesMultiFund(ByVal v_DT As System.Data.DataTable, ByVal v_strStockCode As String, ByVal v_strTranMode As String, ByVal v_dOrderPrice As Double, ByVal v_strOrderAllo As String) As System.Data.DataTable
            Dim inValue As RS_MelbeVel.GetLimitBreachesMultiFundRequest = New RS_MelbeVel.GetLimitBreachesMultiFundRequest
            inValue.v_DT = v_DT
            inValue.v_strStockCode = v_strStockCode
            inValue.v_strTranMode = v_strTranMode
            inValue.v_dOrderPrice = v_dOrderPrice
            inValue.v_strOrderAllo = v_strOrderAllo
            Dim retVal As RS_MelbeVel.GetLimitBreachesMultiFundResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetLimitBreachesMultiFund(inValue)
            Return retVal.GetLimitBreachesMultiFundResult
        End Function
        
        ''' <summary>
        ''' Forwards the single-fund breach request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLimitBreachesSingleFund(ByVal request As RS_MelbeVel.GetLimitBreachesSingleFundRequest) As RS_MelbeVel.GetLimitBreachesSingleFundResponse Implements RS_MelbeVel.IMelbeVelService.GetLimitBreachesSingleFund
            Return MyBase.Channel.GetLimitBreachesSingleFund(request)
        End Function
        
        ''' <summary>
        ''' Takes a table and one fund code, and returns an untyped table.
        ''' </summary>
        Public Function GetLimitBreachesSingleFund(ByVal v_DT As System.Data.DataTable, ByVal v_sFundCode As String) As System.Data.DataTable
            Dim inValue As RS_MelbeVel.GetLimitBreachesSingleFundRequest = New RS_MelbeVel.GetLimitBreachesSingleFundRequest
            inValue.v_DT = v_DT
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As RS_MelbeVel.GetLimitBreachesSingleFundResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetLimitBreachesSingleFund(inValue)
            Return retVal.GetLimitBreachesSingleFundResult
        End Function
        
        ''' <summary>
        ''' Passes the approval status request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetBreachApprovalStatus(ByVal request As RS_MelbeVel.GetBreachApprovalStatusRequest) As RS_MelbeVel.GetBreachApprovalStatusResponse Implements RS_MelbeVel.IMelbeVelService.GetBreachApprovalStatus
            Return MyBase.Channel.GetBreachApprovalStatus(request)
        End Function
        
        ''' <summary>
        ''' Takes one order allocation string and returns an untyped table.
        ''' </summary>
        Public Function GetBreachApprovalStatus(ByVal v_strOrderAllo As String) As System.Data.DataTable
            Dim inValue As RS_MelbeVel.GetBreachApprovalStatusRequest = New RS_MelbeVel.GetBreachApprovalStatusRequest
            inValue.v_strOrderAllo = v_strOrderAllo
            Dim retVal As RS_MelbeVel.GetBreachApprovalStatusResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetBreachApprovalStatus(inValue)
            Return retVal.GetBreachApprovalStatusResult
        End Function
        
        ''' <summary>
        ''' Forwards the single-fund save request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveOrderSingleFund(ByVal request As RS_MelbeVel.SaveOrderSingleFundRequest) As RS_MelbeVel.SaveOrderSingleFundResponse Implements RS_MelbeVel.IMelbeVelService.SaveOrderSingleFund
            Return MyBase.Channel.SaveOrderSingleFund(request)
        End Function
        
        ''' <summary>
        ''' Sends an untyped table with one fund code and returns just the reply's Boolean. The
        ''' input table is left as the caller passed it.
        ''' </summary>
        Public Function SaveOrderSingleFund(ByVal v_DT As System.Data.DataTable, ByVal v_sFundCode As String) As Boolean
            Dim inValue As RS_MelbeVel.SaveOrderSingleFundRequest = New RS_MelbeVel.SaveOrderSingleFundRequest
            inValue.v_DT = v_DT
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As RS_MelbeVel.SaveOrderSingleFundResponse = CType(Me,RS_MelbeVel.IMelbeVelService).SaveOrderSingleFund(inValue)
            Return retVal.SaveOrderSingleFundResult
        End Function
        
        ''' <summary>
        ''' Passes the instruction save request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveInstructionOrder(ByVal request As RS_MelbeVel.SaveInstructionOrderRequest) As RS_MelbeVel.SaveInstructionOrderResponse Implements RS_MelbeVel.IMelbeVelService.SaveInstructionOrder
            Return MyBase.Channel.SaveInstructionOrder(request)
        End Function
        
        ''' <summary>
        ''' Takes eight arguments, including two adjacent Dates, trade then settle. Reversing them
        ''' compiles. v_iCrossTrade is an Integer here, while GetVetoMultiFund takes the cross-trade
        ''' flag as the Boolean v_bCrossTrade. The return value is a String.
        ''' </summary>
        Public Function SaveInstructionOrder(ByVal v_DT As System.Data.DataTable, ByVal v_sTranMode As String, ByVal v_dTranPrice As Double, ByVal v_dtTradeDate As Date, ByVal v_dtSettleDate As Date, ByVal v_sCPCode As String, ByVal v_sSettleCurrency As String, ByVal v_iCrossTrade As Integer) As String
            Dim inValue As RS_MelbeVel.SaveInstructionOrderRequest = New RS_MelbeVel.SaveInstructionOrderRequest
            inValue.v_DT = v_DT
            inValue.v_sTranMode = v_sTranMode
            inValue.v_dTranPrice = v_dTranPrice
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtSettleDate = v_dtSettleDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sSettleCurrency = v_sSettleCurrency
            inValue.v_iCrossTrade = v_iCrossTrade
            Dim retVal As RS_MelbeVel.SaveInstructionOrderResponse = CType(Me,RS_MelbeVel.IMelbeVelService).SaveInstructionOrder(inValue)
            Return retVal.SaveInstructionOrderResult
        End Function
        
        ''' <summary>
        ''' Forwards the order save request. The name Discreationar is spelled as in the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveDiscreationarOrder(ByVal request As RS_MelbeVel.SaveDiscreationarOrderRequest) As RS_MelbeVel.SaveDiscreationarOrderResponse Implements RS_MelbeVel.IMelbeVelService.SaveDiscreationarOrder
            Return MyBase.Channel.SaveDiscreationarOrder(request)
        End Function
        
        ''' <summary>
        ''' Shares its first seven arguments, in the same order, with SaveInstructionOrder, then
        ''' inserts v_dPriceLimit and v_sStockCode before v_iCrossTrade. It also returns a String.
        ''' </summary>
        Public Function SaveDiscreationarOrder(ByVal v_DT As System.Data.DataTable, ByVal v_sTranMode As String, ByVal v_dTranPrice As Double, ByVal v_dtTradeDate As Date, ByVal v_dtSettleDate As Date, ByVal v_sCPCode As String, ByVal v_sSettleCurrency As String, ByVal v_dPriceLimit As Double, ByVal v_sStockCode As String, ByVal v_iCrossTrade As Integer) As String
            Dim inValue As RS_MelbeVel.SaveDiscreationarOrderRequest = New RS_MelbeVel.SaveDiscreationarOrderRequest
            inValue.v_DT = v_DT
            inValue.v_sTranMode = v_sTranMode
            inValue.v_dTranPrice = v_dTranPrice
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtSettleDate = v_dtSettleDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sSettleCurrency = v_sSettleCurrency
            inValue.v_dPriceLimit = v_dPriceLimit
            inValue.v_sStockCode = v_sStockCode
            inValue.v_iCrossTrade = v_iCrossTrade
            Dim retVal As RS_MelbeVel.SaveDiscreationarOrderResponse = CType(Me,RS_MelbeVel.IMelbeVelService).SaveDiscreationarOrder(inValue)
            Return retVal.SaveDiscreationarOrderResult
        End Function
        
        ''' <summary>
        ''' Passes the settlement length request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetSettlementLength(ByVal request As RS_MelbeVel.GetSettlementLengthRequest) As RS_MelbeVel.GetSettlementLengthResponse Implements RS_MelbeVel.IMelbeVelService.GetSettlementLength
            Return MyBase.Channel.GetSettlementLength(request)
        End Function
        
        ''' <summary>
        ''' Returns an Integer for one stock code, read from the reply.
        ''' </summary>
        Public Function GetSettlementLength(ByVal v_strStockCode As String) As Integer
            Dim inValue As RS_MelbeVel.GetSettlementLengthRequest = New RS_MelbeVel.GetSettlementLengthRequest
            inValue.v_strStockCode = v_strStockCode
            Dim retVal As RS_MelbeVel.GetSettlementLengthResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetSettlementLength(inValue)
            Return retVal.GetSettlementLengthResult
        End Function
        
        ''' <summary>
        ''' Forwards the print confirmation request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetDataForPrintConfirmation(ByVal request As RS_MelbeVel.GetDataForPrintConfirmationRequest) As RS_MelbeVel.GetDataForPrintConfirmationResponse Implements RS_MelbeVel.IMelbeVelService.GetDataForPrintConfirmation
            Return MyBase.Channel.GetDataForPrintConfirmation(request)
        End Function
        
        ''' <summary>
        ''' Takes one transaction code string and returns
        ''' pv_FoEqtPositionTrnSelectForPrintConfirmationDataTable.
        ''' </summary>
        Public Function GetDataForPrintConfirmation(ByVal v_strTrnCode As String) As DsProEqtFo.pv_FoEqtPositionTrnSelectForPrintConfirmationDataTable
            Dim inValue As RS_MelbeVel.GetDataForPrintConfirmationRequest = New RS_MelbeVel.GetDataForPrintConfirmationRequest
            inValue.v_strTrnCode = v_strTrnCode
            Dim retVal As RS_MelbeVel.GetDataForPrintConfirmationResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetDataForPrintConfirmation(inValue)
            Return retVal.GetDataForPrintConfirmationResult
        End Function
        
        ''' <summary>
        ''' Passes the stock-code request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetFoEqtPositionTrnByStockCode(ByVal request As RS_MelbeVel.GetFoEqtPositionTrnByStockCodeRequest) As RS_MelbeVel.GetFoEqtPositionTrnByStockCodeResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtPositionTrnByStockCode
            Return MyBase.Channel.GetFoEqtPositionTrnByStockCode(request)
        End Function
        
        ''' <summary>
        ''' The parameter is named StockCode with no prefix. GetFoEqtPositionTrnByStockCode_Active
        ''' takes the same value as v_strStockCode.
        ''' </summary>
        Public Function GetFoEqtPositionTrnByStockCode(ByVal StockCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtPositionTrnByStockCodeRequest = New RS_MelbeVel.GetFoEqtPositionTrnByStockCodeRequest
            inValue.StockCode = StockCode
            Dim retVal As RS_MelbeVel.GetFoEqtPositionTrnByStockCodeResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtPositionTrnByStockCode(inValue)
            Return retVal.GetFoEqtPositionTrnByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the fund view request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetMstFundView(ByVal request As RS_MelbeVel.GetMstFundViewRequest) As RS_MelbeVel.GetMstFundViewResponse Implements RS_MelbeVel.IMelbeVelService.GetMstFundView
            Return MyBase.Channel.GetMstFundView(request)
        End Function
        
        ''' <summary>
        ''' Takes the fund code, a history Date, the product type and the index benchmark.
        ''' </summary>
        Public Function GetMstFundView(ByVal v_strFundCode As String, ByVal v_dtHistoryDate As Date, ByVal v_sProductType As String, ByVal v_sIndexBenchmark As String) As DsProEqtFo.pLorvoVexPositionMstHstSelectByFundViewDataTable
            Dim inValue As RS_MelbeVel.GetMstFundViewRequest = New RS_MelbeVel.GetMstFundViewRequest
            inValue.v_strFundCode = v_strFundCode
            inValue.v_dtHistoryDate = v_dtHistoryDate
            inValue.v_sProductType = v_sProductType
            inValue.v_sIndexBenchmark = v_sIndexBenchmark
            Dim retVal As RS_MelbeVel.GetMstFundViewResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetMstFundView(inValue)
            Return retVal.GetMstFundViewResult
        End Function
        
        ''' <summary>
        ''' Passes the fund transactions request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetFOTransByFund(ByVal request As RS_MelbeVel.GetFOTransByFundRequest) As RS_MelbeVel.GetFOTransByFundResponse Implements RS_MelbeVel.IMelbeVelService.GetFOTransByFund
            Return MyBase.Channel.GetFOTransByFund(request)
        End Function
        
        ''' <summary>
        ''' Returns FoEqtPositionTrnDataTable for one fund code. GetFoTransByFundGrp below returns a
        ''' different type.
        ''' </summary>
        Public Function GetFOTransByFund(ByVal v_strFundCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable
            Dim inValue As RS_MelbeVel.GetFOTransByFundRequest = New RS_MelbeVel.GetFOTransByFundRequest
            inValue.v_strFundCode = v_strFundCode
            Dim retVal As RS_MelbeVel.GetFOTransByFundResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFOTransByFund(inValue)
            Return retVal.GetFOTransByFundResult
        End Function
        
        ''' <summary>
        ''' Forwards the fund group transactions request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoTransByFundGrp(ByVal request As RS_MelbeVel.GetFoTransByFundGrpRequest) As RS_MelbeVel.GetFoTransByFundGrpResponse Implements RS_MelbeVel.IMelbeVelService.GetFoTransByFundGrp
            Return MyBase.Channel.GetFoTransByFundGrp(request)
        End Function
        
        ''' <summary>
        ''' Takes the fund group code and a benchmark string, and returns
        ''' FoEqtPositionTrn_FundViewByFundGrpDataTable instead of the plain transaction type.
        ''' </summary>
        Public Function GetFoTransByFundGrp(ByVal v_strFundGrpCode As String, ByVal v_sBenchMark As String) As DsProEqtFo.FoEqtPositionTrn_FundViewByFundGrpDataTable
            Dim inValue As RS_MelbeVel.GetFoTransByFundGrpRequest = New RS_MelbeVel.GetFoTransByFundGrpRequest
            inValue.v_strFundGrpCode = v_strFundGrpCode
            inValue.v_sBenchMark = v_sBenchMark
            Dim retVal As RS_MelbeVel.GetFoTransByFundGrpResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoTransByFundGrp(inValue)
            Return retVal.GetFoTransByFundGrpResult
        End Function
        
        ''' <summary>
        ''' Passes the stock view request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetMstStockView(ByVal request As RS_MelbeVel.GetMstStockViewRequest) As RS_MelbeVel.GetMstStockViewResponse Implements RS_MelbeVel.IMelbeVelService.GetMstStockView
            Return MyBase.Channel.GetMstStockView(request)
        End Function
        
        ''' <summary>
        ''' Takes the stock code, then a history Date.
        ''' </summary>
        Public Function GetMstStockView(ByVal v_strStockCode As String, ByVal v_dtHistoryDate As Date) As DsProEqtFo.LorvoVexPositionMstHstSelectByStockViewDataTable
            Dim inValue As RS_MelbeVel.GetMstStockViewRequest = New RS_MelbeVel.GetMstStockViewRequest
            inValue.v_strStockCode = v_strStockCode
            inValue.v_dtHistoryDate = v_dtHistoryDate
            Dim retVal As RS_MelbeVel.GetMstStockViewResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetMstStockView(inValue)
            Return retVal.GetMstStockViewResult
        End Function
        
        ''' <summary>
        ''' Forwards the stock-and-group request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoEqtPositionTrnByAll_F(ByVal request As RS_MelbeVel.GetFoEqtPositionTrnByAll_FRequest) As RS_MelbeVel.GetFoEqtPositionTrnByAll_FResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtPositionTrnByAll_F
            Return MyBase.Channel.GetFoEqtPositionTrnByAll_F(request)
        End Function
        
        ''' <summary>
        ''' Takes the stock code, then the omnibus group string.
        ''' </summary>
        Public Function GetFoEqtPositionTrnByAll_F(ByVal v_strStockCode As String, ByVal v_sOmnibusGroup As String) As DsProEqtFo.FoEqtPositionTrnDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtPositionTrnByAll_FRequest = New RS_MelbeVel.GetFoEqtPositionTrnByAll_FRequest
            inValue.v_strStockCode = v_strStockCode
            inValue.v_sOmnibusGroup = v_sOmnibusGroup
            Dim retVal As RS_MelbeVel.GetFoEqtPositionTrnByAll_FResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtPositionTrnByAll_F(inValue)
            Return retVal.GetFoEqtPositionTrnByAll_FResult
        End Function
        
        ''' <summary>
        ''' Passes the empty active request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoEqtPositionTrnByActive(ByVal request As RS_MelbeVel.GetFoEqtPositionTrnByActiveRequest) As RS_MelbeVel.GetFoEqtPositionTrnByActiveResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtPositionTrnByActive
            Return MyBase.Channel.GetFoEqtPositionTrnByActive(request)
        End Function
        
        ''' <summary>
        ''' Builds an empty request and returns FoEqtPositionTrnDataTable.
        ''' </summary>
        Public Function GetFoEqtPositionTrnByActive() As DsProEqtFo.FoEqtPositionTrnDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtPositionTrnByActiveRequest = New RS_MelbeVel.GetFoEqtPositionTrnByActiveRequest
            Dim retVal As RS_MelbeVel.GetFoEqtPositionTrnByActiveResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtPositionTrnByActive(inValue)
            Return retVal.GetFoEqtPositionTrnByActiveResult
        End Function
        
        ''' <summary>
        ''' Forwards the active-by-stock request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetFoEqtPositionTrnByStockCode_Active(ByVal request As RS_MelbeVel.GetFoEqtPositionTrnByStockCode_ActiveRequest) As RS_MelbeVel.GetFoEqtPositionTrnByStockCode_ActiveResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtPositionTrnByStockCode_Active
            Return MyBase.Channel.GetFoEqtPositionTrnByStockCode_Active(request)
        End Function
        
        ''' <summary>
        ''' Takes one stock code and returns FoEqtPositionTrnDataTable.
        ''' </summary>
        Public Function GetFoEqtPositionTrnByStockCode_Active(ByVal v_strStockCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtPositionTrnByStockCode_ActiveRequest = New RS_MelbeVel.GetFoEqtPositionTrnByStockCode_ActiveRequest
            inValue.v_strStockCode = v_strStockCode
            Dim retVal As RS_MelbeVel.GetFoEqtPositionTrnByStockCode_ActiveResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtPositionTrnByStockCode_Active(inValue)
            Return retVal.GetFoEqtPositionTrnByStockCode_ActiveResult
        End Function
        
        ''' <summary>
        ''' Passes the ID request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetFoEqtPositionTrnByqStkTrnID(ByVal request As RS_MelbeVel.GetFoEqtPositionTrnByqStkTrnIDRequest) As RS_MelbeVel.GetFoEqtPositionTrnByqStkTrnIDResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtPositionTrnByqStkTrnID
            Return MyBase.Channel.GetFoEqtPositionTrnByqStkTrnID(request)
        End Function
        
        ''' <summary>
        ''' The non-history counterpart of GetFoEqtPositionTrnHstByqStkTrnID, taking the same kind
        ''' of ID string.
        ''' </summary>
        Public Function GetFoEqtPositionTrnByqStkTrnID(ByVal v_sqStkTrnID As String) As DsProEqtFo.FoEqtPositionTrnDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtPositionTrnByqStkTrnIDRequest = New RS_MelbeVel.GetFoEqtPositionTrnByqStkTrnIDRequest
            inValue.v_sqStkTrnID = v_sqStkTrnID
            Dim retVal As RS_MelbeVel.GetFoEqtPositionTrnByqStkTrnIDResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtPositionTrnByqStkTrnID(inValue)
            Return retVal.GetFoEqtPositionTrnByqStkTrnIDResult
        End Function
        
        ''' <summary>
        ''' Takes no arguments and calls the channel directly, so there is no filter to limit what
        ''' the service deletes.
        ''' </summary>
        Public Sub DeleteAllTran() Implements RS_MelbeVel.IMelbeVelService.DeleteAllTran
            MyBase.Channel.DeleteAllTran()
        End Sub
        
        ''' <summary>
        ''' Returns the batch update reply, which the public Sub discards.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_UpdateFoEqtBatchTran(ByVal request As RS_MelbeVel.UpdateFoEqtBatchTranRequest) As RS_MelbeVel.UpdateFoEqtBatchTranResponse Implements RS_MelbeVel.IMelbeVelService.UpdateFoEqtBatchTran
            Return MyBase.Channel.UpdateFoEqtBatchTran(request)
        End Function
        
        ''' <summary>
        ''' Sends FoEqtBatchTrnDataTable rows and returns nothing. GetFoEqtBatchTrn returns this
        ''' type, though one name ends in Tran and the other in Trn.
        ''' </summary>
        Public Sub UpdateFoEqtBatchTran(ByVal DT As DsProEqtFo.FoEqtBatchTrnDataTable)
            Dim inValue As RS_MelbeVel.UpdateFoEqtBatchTranRequest = New RS_MelbeVel.UpdateFoEqtBatchTranRequest
            inValue.DT = DT
            CType(Me,RS_MelbeVel.IMelbeVelService).UpdateFoEqtBatchTran(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the empty batch request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoEqtBatchTrn(ByVal request As RS_MelbeVel.GetFoEqtBatchTrnRequest) As RS_MelbeVel.GetFoEqtBatchTrnResponse Implements RS_MelbeVel.IMelbeVelService.GetFoEqtBatchTrn
            Return MyBase.Channel.GetFoEqtBatchTrn(request)
        End Function
        
        ''' <summary>
        ''' Builds an empty request and returns the batch table that UpdateFoEqtBatchTran accepts.
        ''' </summary>
        Public Function GetFoEqtBatchTrn() As DsProEqtFo.FoEqtBatchTrnDataTable
            Dim inValue As RS_MelbeVel.GetFoEqtBatchTrnRequest = New RS_MelbeVel.GetFoEqtBatchTrnRequest
            Dim retVal As RS_MelbeVel.GetFoEqtBatchTrnResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetFoEqtBatchTrn(inValue)
            Return retVal.GetFoEqtBatchTrnResult
        End Function
        
        ''' <summary>
        ''' Passes the closing price request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MelbeVel_IMelbeVelService_GetPriceClosed(ByVal request As RS_MelbeVel.GetPriceClosedRequest) As RS_MelbeVel.GetPriceClosedResponse Implements RS_MelbeVel.IMelbeVelService.GetPriceClosed
            Return MyBase.Channel.GetPriceClosed(request)
        End Function
        
        ''' <summary>
        ''' Returns one Double for a stock code.
        ''' </summary>
        Public Function GetPriceClosed(ByVal v_sStockCode As String) As Double
            Dim inValue As RS_MelbeVel.GetPriceClosedRequest = New RS_MelbeVel.GetPriceClosedRequest
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_MelbeVel.GetPriceClosedResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetPriceClosed(inValue)
            Return retVal.GetPriceClosedResult
        End Function
        
        ''' <summary>
        ''' Forwards the rate request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetERate(ByVal request As RS_MelbeVel.GetERateRequest) As RS_MelbeVel.GetERateResponse Implements RS_MelbeVel.IMelbeVelService.GetERate
            Return MyBase.Channel.GetERate(request)
        End Function
        
        ''' <summary>
        ''' Takes the stock code, then the transaction mode, then the fund code, with the fund code
        ''' last.
        ''' </summary>
        Public Function GetERate(ByVal v_sStockCode As String, ByVal v_TranMode As String, ByVal v_sFundCode As String) As Double
            Dim inValue As RS_MelbeVel.GetERateRequest = New RS_MelbeVel.GetERateRequest
            inValue.v_sStockCode = v_sStockCode
            inValue.v_TranMode = v_TranMode
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As RS_MelbeVel.GetERateResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetERate(inValue)
            Return retVal.GetERateResult
        End Function
        
        ''' <summary>
        ''' Passes the multi-fund rate request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetExchangeRateMultiFund(ByVal request As RS_MelbeVel.GetExchangeRateMultiFundRequest) As RS_MelbeVel.GetExchangeRateMultiFundResponse Implements RS_MelbeVel.IMelbeVelService.GetExchangeRateMultiFund
            Return MyBase.Channel.GetExchangeRateMultiFund(request)
        End Function
        
        ''' <summary>
        ''' Takes a table, the stock code, the transaction mode and the trade Date. The single-fund
        ''' and single-row forms below take a fund code in place of the mode.
        ''' </summary>
        Public Function GetExchangeRateMultiFund(ByVal v_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_TranMode As String, ByVal v_dtTradeDate As Date) As System.Data.DataTable
            Dim inValue As RS_MelbeVel.GetExchangeRateMultiFundRequest = New RS_MelbeVel.GetExchangeRateMultiFundRequest
            inValue.v_DT = v_DT
            inValue.v_sStockCode = v_sStockCode
            inValue.v_TranMode = v_TranMode
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As RS_MelbeVel.GetExchangeRateMultiFundResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetExchangeRateMultiFund(inValue)
            Return retVal.GetExchangeRateMultiFundResult
        End Function
        
        ''' <summary>
        ''' Forwards the single-fund rate request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetExchangeRateSingleFund(ByVal request As RS_MelbeVel.GetExchangeRateSingleFundRequest) As RS_MelbeVel.GetExchangeRateSingleFundResponse Implements RS_MelbeVel.IMelbeVelService.GetExchangeRateSingleFund
            Return MyBase.Channel.GetExchangeRateSingleFund(request)
        End Function
        
        ''' <summary>
        ''' Takes a table, the fund code and the trade Date, with no stock code.
        ''' </summary>
        Public Function GetExchangeRateSingleFund(ByVal v_DT As System.Data.DataTable, ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date) As System.Data.DataTable
            Dim inValue As RS_MelbeVel.GetExchangeRateSingleFundRequest = New RS_MelbeVel.GetExchangeRateSingleFundRequest
            inValue.v_DT = v_DT
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As RS_MelbeVel.GetExchangeRateSingleFundResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetExchangeRateSingleFund(inValue)
            Return retVal.GetExchangeRateSingleFundResult
        End Function
        
        ''' <summary>
        ''' Passes the single-row rate request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetExchangeRateSingleRow(ByVal request As RS_MelbeVel.GetExchangeRateSingleRowRequest) As RS_MelbeVel.GetExchangeRateSingleRowResponse Implements RS_MelbeVel.IMelbeVelService.GetExchangeRateSingleRow
            Return MyBase.Channel.GetExchangeRateSingleRow(request)
        End Function
        
        ''' <summary>
        ''' Takes a table, the fund code, the stock code and the trade Date, the most specific of
        ''' the three rate calls.
        ''' </summary>
        Public Function GetExchangeRateSingleRow(ByVal v_DT As System.Data.DataTable, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date) As System.Data.DataTable
            Dim inValue As RS_MelbeVel.GetExchangeRateSingleRowRequest = New RS_MelbeVel.GetExchangeRateSingleRowRequest
            inValue.v_DT = v_DT
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As RS_MelbeVel.GetExchangeRateSingleRowResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetExchangeRateSingleRow(inValue)
            Return retVal.GetExchangeRateSingleRowResult
        End Function
        
        ''' <summary>
        ''' Forwards the veto request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetVetoMultiFund(ByVal request As RS_MelbeVel.GetVetoMultiFundRequest) As RS_MelbeVel.GetVetoMultiFundResponse Implements RS_MelbeVel.IMelbeVelService.GetVetoMultiFund
            Return MyBase.Channel.GetVetoMultiFund(request)
        End Function
        
        ''' <summary>
        ''' Takes a table, the stock code and the Boolean v_bCrossTrade. The save calls take the
        ''' cross-trade value as an Integer instead.
        ''' </summary>
        Public Function GetVetoMultiFund(ByVal v_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_bCrossTrade As Boolean) As System.Data.DataTable
            Dim inValue As RS_MelbeVel.GetVetoMultiFundRequest = New RS_MelbeVel.GetVetoMultiFundRequest
            inValue.v_DT = v_DT
            inValue.v_sStockCode = v_sStockCode
            inValue.v_bCrossTrade = v_bCrossTrade
            Dim retVal As RS_MelbeVel.GetVetoMultiFundResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetVetoMultiFund(inValue)
            Return retVal.GetVetoMultiFundResult
        End Function
        
        ''' <summary>
        ''' Passes the holding request through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCurrentHolding(ByVal request As RS_MelbeVel.GetCurrentHoldingRequest) As RS_MelbeVel.GetCurrentHoldingResponse Implements RS_MelbeVel.IMelbeVelService.GetCurrentHolding
            Return MyBase.Channel.GetCurrentHolding(request)
        End Function
        
        ''' <summary>
        ''' Takes the fund code, then the stock code, the reverse of GetSingleStockPriceSingleFund,
        ''' and returns the reply's Double.
        ''' </summary>
        Public Function GetCurrentHolding(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Double
            Dim inValue As RS_MelbeVel.GetCurrentHoldingRequest = New RS_MelbeVel.GetCurrentHoldingRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_MelbeVel.GetCurrentHoldingResponse = CType(Me,RS_MelbeVel.IMelbeVelService).GetCurrentHolding(inValue)
            Return retVal.GetCurrentHoldingResult
        End Function
    End Class
End Namespace
