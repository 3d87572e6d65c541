' Eleven event-argument classes carry the outcome of asynchronous service calls to their
' completion handlers, one class per operation. Each keeps the reply array handed to its
' constructor and passes the error, cancellation flag and user state to AsyncCompletedEventArgs.
' Its Result property first lets the base class throw if the call failed or was cancelled, and
' only then casts element 0 of the array to the operation's return type. Ten operations return a
' typed DataTable and one returns a Double. Handlers should check Error or Cancelled before
' reading Result, or be ready to catch what it throws.
Option Strict On
Option Explicit On

Imports System

Namespace RS_RadarReport
    
    ''' <summary>
    ''' Completion data for the holding-by-history-date lookup; Result yields a table typed from
    ''' DsProGenBo.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetHoldingbyHistDateStockFundCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the whole reply array as received, though Result only ever reads index 0.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor must record exception and cancelled, because
            ' RaiseExceptionIfNecessary in Result depends on them.
            MyBase.New(exception, cancelled, userState)
            ' Keeps a reference to the caller's array rather than a copy, so later changes to that
            ' array show up through Result.
            Me.results = results
        End Sub
        
        '''<summary>
        '''Gets the result of the service operation.
        '''</summary>
        Public ReadOnly Property Result() As DsProGenBo.LorvoVexPositionMstHstDataTable
            Get
                ' On a failed call this throws TargetInvocationException wrapping Error, and on a
                ' cancelled call InvalidOperationException. That happens before results is
                ' touched, so a failed call's empty or Nothing array is never indexed here.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element casts to Nothing, and an element of another type throws
                ' InvalidCastException. An empty array throws IndexOutOfRangeException.
                Return CType(Me.results(0),DsProGenBo.LorvoVexPositionMstHstDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The table name matches the one in the class above, but it comes from dsProBndFo, not
    ''' DsProGenBo, so the two types cannot be swapped in handlers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetTop1HoldingbyStockCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Filled once by the constructor and never reassigned afterwards.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Gets the result of the service operation.
        '''</summary>
        Public ReadOnly Property Result() As dsProBndFo.LorvoVexPositionMstHstDataTable
            Get
                ' Reading Result again after a failure throws again, since the check runs on every
                ' access.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),dsProBndFo.LorvoVexPositionMstHstDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the reverse-repo bond query by fund code, typed as a DsProBndBo table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetReverseRepoBndbyFundCodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is not checked here; a Nothing array only fails later, inside Result.
            Me.results = results
        End Sub
        
        '''<summary>
        '''Gets the result of the service operation.
        '''</summary>
        Public ReadOnly Property Result() As DsProBndBo.ReverseRepoBondDataDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' Every access casts the same stored element again rather than caching it, so
                ' repeated reads return the same table object.
                Return CType(Me.results(0),DsProBndBo.ReverseRepoBondDataDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The RD listing table here and the RE listing table in the next class are separate DsProBndBo
    ''' types, even though the two classes are otherwise identical.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetReverseRepoRDdataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Gets the result of the service operation.
        '''</summary>
        Public ReadOnly Property Result() As DsProBndBo.ReverseRepoRDListingDataDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' A reply holding the RE listing table would throw InvalidCastException here
                ' rather than converting.
                Return CType(Me.results(0),DsProBndBo.ReverseRepoRDListingDataDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is the DsProBndBo RE listing table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetReverseRepoREdataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Gets the result of the service operation.
        '''</summary>
        Public ReadOnly Property Result() As DsProBndBo.ReverseRepoREListingDataDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DsProBndBo.ReverseRepoREListingDataDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Fund-view counterpart of the stock-view class that follows; both read their tables from
    ''' DsProBndBo.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetBondMstFundViewCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Gets the result of the service operation.
        '''</summary>
        Public ReadOnly Property Result() As DsProBndBo.sp_GetBndMstFundViewDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast succeeds for an instance of this table type or any type derived from
                ' it.
                Return CType(Me.results(0),DsProBndBo.sp_GetBndMstFundViewDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is the DsProBndBo stock-view table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetBondMstStockViewCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Gets the result of the service operation.
        '''</summary>
        Public ReadOnly Property Result() As DsProBndBo.sp_GetBndMstStockViewDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DsProBndBo.sp_GetBndMstStockViewDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Fund-view result typed from dsProBndFo; the next class is the matching stock view.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetFoBondFundViewCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Gets the result of the service operation.
        '''</summary>
        Public ReadOnly Property Result() As dsProBndFo.FoBndFundViewDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' As in the other classes, this line runs only when the call neither failed nor
                ' was cancelled.
                Return CType(Me.results(0),dsProBndFo.FoBndFundViewDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is the dsProBndFo stock-view table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetFoBondStockViewCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Gets the result of the service operation.
        '''</summary>
        Public ReadOnly Property Result() As dsProBndFo.FoBndStockViewDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),dsProBndFo.FoBndStockViewDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The only class here whose Result is a value type rather than a DataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetRoundBondCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Gets the result of the service operation.
        '''</summary>
        Public ReadOnly Property Result() As Double
            Get
                ' This check matters all the more here, because without it a failed call would not
                ' surface as an error at all.
                Me.RaiseExceptionIfNecessary
                ' Casting Object to Double goes through the Visual Basic conversion routine. A
                ' boxed Double comes back unchanged, other numeric boxes are widened, and a
                ' Nothing element becomes 0, so a missing value looks the same as a real zero.
                Return CType(Me.results(0),Double)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the position-transaction approval query, typed from dsProBndFo.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetFoBndPositionTrnTranApprovalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' UserState, set by the base constructor above, lets a handler match this completion
            ' to the call that started it when several calls are pending.
            Me.results = results
        End Sub
        
        '''<summary>
        '''Gets the result of the service operation.
        '''</summary>
        Public ReadOnly Property Result() As dsProBndFo.FoBndPositionTrnDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' A handler reading this without checking Error first must expect
                ' TargetInvocationException from the line above.
                Return CType(Me.results(0),dsProBndFo.FoBndPositionTrnDataTable)
            End Get
        End Property
    End Class
End Namespace
