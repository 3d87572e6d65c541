' Wraps the cash-flow details report operation of a WCF service for callers, on top of ClientBase.
' The message-based members hand a request straight to the channel. The convenience overloads copy
' four scalar arguments into a new request message and call those members through the service
' interface. The synchronous path returns the result data table taken from the response, and the
' Begin path returns the pending IAsyncResult.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_CashService
    
    Partial Public Class SysaVelServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CashService.ISysaVelService)
        Implements PelnoVik.RS_CashService.ISysaVelService
        
        ''' <summary>
        ''' Implements the interface member by passing the request object unchanged to the channel
        ''' that ClientBase manages.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRptCashFlowDetails(ByVal request As PelnoVik.RS_CashService.GetRptCashFlowDetailsRequest) As PelnoVik.RS_CashService.GetRptCashFlowDetailsResponse Implements PelnoVik.RS_CashService.ISysaVelService.GetRptCashFlowDetails
            Return MyBase.Channel.GetRptCashFlowDetails(request)
        End Function
        
        ''' <summary>
        ''' Lets callers pass plain values instead of building the request message themselves. The
        ''' call blocks until the response arrives, and only its result table is returned.
        ''' </summary>
        Public Function GetRptCashFlowDetails(ByVal v_sPlaceFlag As String, ByVal v_sFundCode As String, ByVal v_dtBizDate As Date, ByVal v_iPrintPageFlag As Integer) As DsProCshFo.sp_RptRCCashFlowDetailsDataTable
            Dim inValue As PelnoVik.RS_CashService.GetRptCashFlowDetailsRequest = New PelnoVik.RS_CashService.GetRptCashFlowDetailsRequest()
            inValue.v_sPlaceFlag = v_sPlaceFlag
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_iPrintPageFlag = v_iPrintPageFlag
            ' Calling through the interface cast reaches the message-based implementation above,
            ' so every call goes out over the same channel.
            Dim retVal As PelnoVik.RS_CashService.GetRptCashFlowDetailsResponse = CType(Me,PelnoVik.RS_CashService.ISysaVelService).GetRptCashFlowDetails(inValue)
            Return retVal.GetRptCashFlowDetailsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetRptCashFlowDetails(ByVal request As PelnoVik.RS_CashService.GetRptCashFlowDetailsRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.RS_CashService.ISysaVelService.BeginGetRptCashFlowDetails
            Return MyBase.Channel.BeginGetRptCashFlowDetails(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the arguments the same way as the synchronous overload. The callback and
        ''' asyncState go to the channel unchanged, so they reach the completion as the caller
        ''' supplied them.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetRptCashFlowDetails(ByVal v_sPlaceFlag As String, ByVal v_sFundCode As String, ByVal v_dtBizDate As Date, ByVal v_iPrintPageFlag As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.RS_CashService.GetRptCashFlowDetailsRequest = New PelnoVik.RS_CashService.GetRptCashFlowDetailsRequest()
            inValue.v_sPlaceFlag = v_sPlaceFlag
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_iPrintPageFlag = v_iPrintPageFlag
            Return CType(Me,PelnoVik.RS_CashService.ISysaVelService).BeginGetRptCashFlowDetails(inValue, callback, asyncState)
        End Function
        
    End Class

End Namespace
