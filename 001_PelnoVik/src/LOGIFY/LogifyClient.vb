Namespace LOGIFY
    
    ''' <summary>
    ''' Proxy for ILogify with both a blocking call and an event-based asynchronous call for
    ''' UpdateEventTrn. The async path runs through ClientBase.InvokeAsync, which calls
    ''' OnBeginUpdateEventTrn first, then OnEndUpdateEventTrn when the reply arrives. It then posts
    ''' OnUpdateEventTrnCompleted to the synchronization context that was current when the call
    ''' started.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class LogifyClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.LOGIFY.ILogify)
        Implements PelnoVik.LOGIFY.ILogify
        
        ''' <summary>
        ''' The three delegate fields are created on the first UpdateEventTrnAsync call and reused
        ''' by later calls on this client instance.
        ''' </summary>
        Private onBeginUpdateEventTrnDelegate As BeginOperationDelegate
        
        Private onEndUpdateEventTrnDelegate As EndOperationDelegate
        
        Private onUpdateEventTrnCompletedDelegate As System.Threading.SendOrPostCallback
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Raised once for each UpdateEventTrnAsync call. A failed call arrives here as e.Error
        ''' instead of as an exception, so handlers must check it before assuming success.
        ''' </summary>
        Public Event UpdateEventTrnCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        ''' <summary>
        ''' Request-level form that the interface requires. The overloads below reach it through a
        ''' cast to ILogify.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateEventTrn(ByVal request As PelnoVik.LOGIFY.UpdateEventTrnRequest) As PelnoVik.LOGIFY.UpdateEventTrnResponse Implements PelnoVik.LOGIFY.ILogify.UpdateEventTrn
            Return MyBase.Channel.UpdateEventTrn(request)
        End Function
        
        ''' <summary>
        ''' Blocking form. It wraps the table in UpdateEventTrnRequest and calls through the ILogify
        ''' cast, so the request-level member is chosen rather than this overload. The response has
        ''' no members, so nothing is returned.
        ''' </summary>
        Public Sub UpdateEventTrn(ByVal dtEventTrn As DsMain.EventTrnDataTable)
            Dim inValue As PelnoVik.LOGIFY.UpdateEventTrnRequest = New PelnoVik.LOGIFY.UpdateEventTrnRequest
            inValue.dtEventTrn = dtEventTrn
            Dim retVal As PelnoVik.LOGIFY.UpdateEventTrnResponse = CType(Me,PelnoVik.LOGIFY.ILogify).UpdateEventTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Begin/End pair. The IAsyncResult from BeginUpdateEventTrn must be passed to
        ''' EndUpdateEventTrn, which is where any fault from the call is thrown.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginUpdateEventTrn(ByVal request As PelnoVik.LOGIFY.UpdateEventTrnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PelnoVik.LOGIFY.ILogify.BeginUpdateEventTrn
            Return MyBase.Channel.BeginUpdateEventTrn(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndUpdateEventTrn(ByVal result As System.IAsyncResult) As PelnoVik.LOGIFY.UpdateEventTrnResponse Implements PelnoVik.LOGIFY.ILogify.EndUpdateEventTrn
            Return MyBase.Channel.EndUpdateEventTrn(result)
        End Function
        
        ''' <summary>
        ''' inValues is the array that UpdateEventTrnAsync built, with the table at index 0. CType
        ''' throws InvalidCastException if that slot holds another type.
        ''' </summary>
        Private Function OnBeginUpdateEventTrn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PelnoVik.LOGIFY.UpdateEventTrnRequest = New PelnoVik.LOGIFY.UpdateEventTrnRequest
            inValue.dtEventTrn = CType(inValues(0),DsMain.EventTrnDataTable)
            Return CType(Me,PelnoVik.LOGIFY.ILogify).BeginUpdateEventTrn(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call and returns Nothing as the results array, because the reply has no
        ''' values to hand on to the completed event.
        ''' </summary>
        Private Function OnEndUpdateEventTrn(ByVal result As System.IAsyncResult) As Object()
            CType(Me,PelnoVik.LOGIFY.ILogify).EndUpdateEventTrn(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' UpdateEventTrnCompletedEvent is the field VB creates behind the event. When no handler
        ''' is attached, the state is ignored. Otherwise the InvokeAsync arguments are copied into
        ''' plain AsyncCompletedEventArgs, keeping Error, Cancelled and UserState.
        ''' </summary>
        Private Sub OnUpdateEventTrnCompleted(ByVal state As Object)
            If (Not (Me.UpdateEventTrnCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PelnoVik.LOGIFY.ILogify).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PelnoVik.LOGIFY.ILogify).InvokeAsyncCompletedEventArgs)
                RaiseEvent UpdateEventTrnCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as user state, so handlers can't tell overlapping calls apart through
        ''' e.UserState.
        ''' </summary>
        Public Overloads Sub UpdateEventTrnAsync(ByVal dtEventTrn As DsMain.EventTrnDataTable)
            Me.UpdateEventTrnAsync(dtEventTrn, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged as e.UserState in UpdateEventTrnCompleted, which lets a
        ''' caller match each completion to the call that started it.
        ''' </summary>
        Public Overloads Sub UpdateEventTrnAsync(ByVal dtEventTrn As DsMain.EventTrnDataTable, ByVal userState As Object)
            If (Me.onBeginUpdateEventTrnDelegate Is Nothing) Then
                Me.onBeginUpdateEventTrnDelegate = AddressOf Me.OnBeginUpdateEventTrn
            End If
            If (Me.onEndUpdateEventTrnDelegate Is Nothing) Then
                Me.onEndUpdateEventTrnDelegate = AddressOf Me.OnEndUpdateEventTrn
            End If
            If (Me.onUpdateEventTrnCompletedDelegate Is Nothing) Then
                Me.onUpdateEventTrnCompletedDelegate = AddressOf Me.OnUpdateEventTrnCompleted
            End If
            ' Hands the table to InvokeAsync as a one-element array and returns at once. The
            ' outcome of the call reaches the caller only through UpdateEventTrnCompleted.
            MyBase.InvokeAsync(Me.onBeginUpdateEventTrnDelegate, New Object() {dtEventTrn}, Me.onEndUpdateEventTrnDelegate, Me.onUpdateEventTrnCompletedDelegate, userState)
        End Sub
    End Class
End Namespace
