' Declares the completion events of a WCF client class that derives from ClientBase over
' IWelneRioService and also implements that same contract. Each event uses an argument type named
' after its operation, so subscribers receive a per-operation result object. The upload event is
' the exception: it uses the plain AsyncCompletedEventArgs.
Namespace RS_RadarReport
    
    Partial Public Class WelneRioServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IWelneRioService)
        Implements PelnoVik.RS_RadarReport.IWelneRioService
        
        ''' <summary>
        ''' Every event here is declared as EventHandler(Of T), so a handler takes (sender As
        ''' Object, e As T); in Visual Basic, raising an event with no subscribers does nothing
        ''' rather than failing.
        ''' </summary>
        Public Event BndDTwithLimitCompleted As System.EventHandler(Of BndDTwithLimitCompletedEventArgs)
        
        Public Event GetFoBndTranByBreachIDCompleted As System.EventHandler(Of GetFoBndTranByBreachIDCompletedEventArgs)
        
        ''' <summary>
        ''' AsyncCompletedEventArgs carries only Error, Cancelled and UserState, with no result
        ''' value, so handlers learn success or failure only by checking Error and Cancelled.
        ''' </summary>
        Public Event UploadBoBndbyTranIDCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event GetBndConfirmationPrintDataCompleted As System.EventHandler(Of GetBndConfirmationPrintDataCompletedEventArgs)
        
        Public Event AddFoBndTransactionCompleted As System.EventHandler(Of AddFoBndTransactionCompletedEventArgs)
        
        Public Event GetHoldingForBndImpairmentCompleted As System.EventHandler(Of GetHoldingForBndImpairmentCompletedEventArgs)
        
        Public Event GetTrnbyFundStockTradeDTProdTypeCompleted As System.EventHandler(Of GetTrnbyFundStockTradeDTProdTypeCompletedEventArgs)
        
        Public Event GetTrnbyMstBuyIDAccDateCompleted As System.EventHandler(Of GetTrnbyMstBuyIDAccDateCompletedEventArgs)
        
        Public Event GetSettlement4ReversalCompleted As System.EventHandler(Of GetSettlement4ReversalCompletedEventArgs)
        
        Public Event GetSettbySettIDCompleted As System.EventHandler(Of GetSettbySettIDCompletedEventArgs)
        
        Public Event GetBNDCounponTrnCompleted As System.EventHandler(Of GetBNDCounponTrnCompletedEventArgs)
        
        Public Event GetHoldingbyHistDateStockFundCompleted As System.EventHandler(Of GetHoldingbyHistDateStockFundCompletedEventArgs)
        
        Public Event GetTop1HoldingbyStockCompleted As System.EventHandler(Of GetTop1HoldingbyStockCompletedEventArgs)
        
        Public Event GetReverseRepoBndbyFundCodeCompleted As System.EventHandler(Of GetReverseRepoBndbyFundCodeCompletedEventArgs)
        
        Public Event GetReverseRepoRDdataCompleted As System.EventHandler(Of GetReverseRepoRDdataCompletedEventArgs)
        
        Public Event GetReverseRepoREdataCompleted As System.EventHandler(Of GetReverseRepoREdataCompletedEventArgs)
        
        Public Event GetBondMstFundViewCompleted As System.EventHandler(Of GetBondMstFundViewCompletedEventArgs)
        
        ''' <summary>
        ''' Like every event above, this is only a declaration; subscribers attach with AddHandler,
        ''' or with a WithEvents field and a Handles clause.
        ''' </summary>
        Public Event GetBondMstStockViewCompleted As System.EventHandler(Of GetBondMstStockViewCompletedEventArgs)
        
    End Class
    
End Namespace
