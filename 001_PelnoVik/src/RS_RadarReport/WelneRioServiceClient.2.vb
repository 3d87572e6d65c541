' Declares the completion events of a WCF client that derives from ClientBase over the
' IWelneRioService contract, one event per service operation named here. Each event is a generic
' EventHandler whose argument type carries that operation's outcome. Three events use the plain
' AsyncCompletedEventArgs rather than an operation-specific type.
Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    Partial Public Class WelneRioServiceClient
        Inherits System.ServiceModel.ClientBase(Of RS_RadarReport.IWelneRioService)
        
        ''' <summary>
        ''' In Visual Basic, RaiseEvent does nothing when an event has no handlers, so a caller sees
        ''' an operation's outcome only if it attaches a handler to that event.
        ''' </summary>
        Public Event GetShortTermBndPriceCompleted As System.EventHandler(Of GetShortTermBndPriceCompletedEventArgs)
        
        Public Event GetBondYieldCompleted As System.EventHandler(Of GetBondYieldCompletedEventArgs)
        
        Public Event GetShortTermBndYieldCompleted As System.EventHandler(Of GetShortTermBndYieldCompletedEventArgs)
        
        Public Event GetBndAccrInterestCompleted As System.EventHandler(Of GetBndAccrInterestCompletedEventArgs)
        
        Public Event GetNAVbyValueDateCompleted As System.EventHandler(Of GetNAVbyValueDateCompletedEventArgs)
        
        ''' <summary>
        ''' The base AsyncCompletedEventArgs holds only Error, Cancelled and UserState, so a BondEVT
        ''' handler receives no returned value.
        ''' </summary>
        Public Event BondEVTCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event LoadBondHoldingbyStockCompleted As System.EventHandler(Of LoadBondHoldingbyStockCompletedEventArgs)
        
        Public Event LoadBondHoldingbyStocknFundCompleted As System.EventHandler(Of LoadBondHoldingbyStocknFundCompletedEventArgs)
        
        Public Event GetFoBndTranbyTradeDate_UploadedflagCompleted As System.EventHandler(Of GetFoBndTranbyTradeDate_UploadedflagCompletedEventArgs)
        
        Public Event UpdateFoBndTrnbyDTCompleted As System.EventHandler(Of UpdateFoBndTrnbyDTCompletedEventArgs)
        
        ''' <summary>
        ''' Like BondEVTCompleted, this event hands its handler no result value, only the error,
        ''' cancellation and user-state fields.
        ''' </summary>
        Public Event UpdateFoBndTranUploadedFlagCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        ''' <summary>
        ''' This is the third event typed with the plain AsyncCompletedEventArgs.
        ''' </summary>
        Public Event UpdateBondTranOmgeoFlagCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event GetFoBndTranbyUploadedFlagCompleted As System.EventHandler(Of GetFoBndTranbyUploadedFlagCompletedEventArgs)
        
        Public Event GetFoBndTranbyUploadedFlagwithHoldingCompleted As System.EventHandler(Of GetFoBndTranbyUploadedFlagwithHoldingCompletedEventArgs)
        
        Public Event GetDataDynamicallyCompleted As System.EventHandler(Of GetDataDynamicallyCompletedEventArgs)
        
        Public Event InitializeBondPurchaseDTCompleted As System.EventHandler(Of InitializeBondPurchaseDTCompletedEventArgs)
        
        Public Event AssignVetoandLimitTableCompleted As System.EventHandler(Of AssignVetoandLimitTableCompletedEventArgs)
        
    End Class
    
End Namespace
