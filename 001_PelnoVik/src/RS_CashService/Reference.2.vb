' Wraps the outcome of asynchronous service calls, with one class per operation. Each class
' derives from AsyncCompletedEventArgs and holds the raw results array it is built with. The
' constructor hands the error, cancelled flag and user state to the base class and keeps the
' array, and typed read-only properties then cast fixed slots of that array. Every property calls
' RaiseExceptionIfNecessary first, so a failed or cancelled call throws when read instead of
' yielding data. Classes with two properties keep a returned table in slot 0 and the Boolean
' outcome in slot 1, while the rest read slot 0 only. Option Strict Off lets narrowing and
' late-bound code compile, so type mismatches in this namespace surface at run time rather than at
' build time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CashService
    
    ''' <summary>
    ''' DebuggerStepThrough on this class and every class below makes the debugger step over their
    ''' members rather than into them when stepping from calling code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetFoCshBankDetailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the caller's array itself rather than a copy, so changes made to that array after
        ''' construction show through every property. A Nothing array makes each property throw
        ''' NullReferenceException. An array too short for the slot being read makes it throw
        ''' IndexOutOfRangeException.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base constructor stores exception, cancelled and userState as Error, Cancelled and
        ''' UserState. Those first two values alone decide whether RaiseExceptionIfNecessary throws
        ''' later. Handlers can compare UserState to match this completion to the call that started
        ''' it.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable
            Get
                ' Throws a TargetInvocationException wrapping Error when Error is set, otherwise
                ' an InvalidOperationException when Cancelled is True. Only a call with no error
                ' that was not cancelled reaches the cast.
                Me.RaiseExceptionIfNecessary
                ' If slot 0 holds a different table type, CType throws InvalidCastException. If it
                ' holds Nothing, Result returns Nothing, so handlers should test for Nothing
                ' before reading rows.
                Return CType(Me.results(0),RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' This save completion carries two values: a table of the same type GetFoCshBankDetail
    ''' returns, and a Boolean outcome.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SaveFundBankDetailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The table sits in slot 0. For example, built with results {table, True}, r_DTFundBankTrn
        ''' returns that table and Result returns True.
        ''' </summary>
        Public ReadOnly Property r_DTFundBankTrn() As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable)
            End Get
        End Property
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' CType turns a Nothing in slot 1 into False rather than throwing, so a missing
                ' outcome reads as False. A one-element array makes this property throw
                ' IndexOutOfRangeException while r_DTFundBankTrn still reads fine.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same two-slot layout as SaveFundBankDetailCompletedEventArgs, with the same table type in
    ''' slot 0 and the Boolean in slot 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SaveCapTrnCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property r_DTCAPTrn() As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable
            Get
                ' Each property reruns RaiseExceptionIfNecessary, so after a failed call a handler
                ' gets the exception from whichever property it reads first, even if it reads only
                ' the table.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable)
            End Get
        End Property
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 may also hold a value that VB can convert to Boolean. A String "True"
                ' becomes True, and a String that does not convert makes CType throw
                ' InvalidCastException.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The table type here comes from DsProCshBo, which is named without the RS_CapitalService or
    ''' RS_JALVIVIK prefix used elsewhere, so it resolves through the RS_CashService namespace or
    ''' the project imports.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetCshReserveTrnByReserveIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' ListCashReservationTrnCompletedEventArgs exposes this same table type, so handlers of
        ''' either completion can share the code that reads its rows.
        ''' </summary>
        Public ReadOnly Property Result() As DsProCshBo.LorvoVexCashReservationTrnDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DsProCshBo.LorvoVexCashReservationTrnDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' One-slot completion whose only result is a DsProCshBo maturity table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DownloadMaturityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DsProCshBo.pBoCshDownloadMaturityDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast succeeds for the named table type or any class derived from it, and
                ' fails with InvalidCastException for an unrelated DataTable even if the columns
                ' match.
                Return CType(Me.results(0),DsProCshBo.pBoCshDownloadMaturityDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Unlike the other download completions in this file, this one returns a table from
    ''' RS_JALVIVIK.DsProGenBo rather than from DsProCshBo.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DownloadMaturityProposeDealCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RS_JALVIVIK.DsProGenBo.pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' A DsProCshBo table of similar name would fail this cast, because CType checks
                ' the runtime type and not the schema.
                Return CType(Me.results(0),RS_JALVIVIK.DsProGenBo.pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' One-slot completion carrying a DsProCshBo omnibus maturity table. Its type differs from the
    ''' plain maturity download above, so the two results are not interchangeable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DownloadOmnibusMaturityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DsProCshBo.pBoCshDownloadOmnibusMaturityDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DsProCshBo.pBoCshDownloadOmnibusMaturityDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' One-slot completion for the settled-maturity download, again typed from DsProCshBo.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DownloadAllSettledMaturityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DsProCshBo.pBoCshDownloadAllSettledMaturityTransactionDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' When the call succeeded but the service sent no table, slot 0 is Nothing and
                ' Result returns Nothing instead of an empty table.
                Return CType(Me.results(0),DsProCshBo.pBoCshDownloadAllSettledMaturityTransactionDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' This table type and the one DownloadPlacement returns both come from
    ''' RS_CapitalService.DsProCshFo, but they are distinct classes, so their results cannot be
    ''' swapped.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetAllFoCashCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RS_CapitalService.DsProCshFo.sp_GetPlacementandProposeDealDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast is re-done on every read. Handlers that touch Result repeatedly can
                ' hold the returned reference once instead.
                Return CType(Me.results(0),RS_CapitalService.DsProCshFo.sp_GetPlacementandProposeDealDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' One-slot completion returning the position transaction table from
    ''' RS_CapitalService.DsProCshFo.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DownloadPlacementCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RS_CapitalService.DsProCshFo.FoCshPositionTrnDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RS_CapitalService.DsProCshFo.FoCshPositionTrnDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean-only completion: slot 0 carries the outcome and there is no returned table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DeleteFoCshPositionTrnByIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot gives False, so Result alone cannot tell a False reply from an
                ' absent one.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same Boolean-only layout as DeleteFoCshPositionTrnByIDCompletedEventArgs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CancelTradeFoCshPositionTrnByIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' On a cancelled call this throws InvalidOperationException rather than returning
                ' False, so a handler that wants to treat cancellation quietly must check
                ' Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean-only completion. Slot 0 must hold a Boolean or a value convertible to one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class EditPlacementCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Result does not cache: each read re-checks the error state and converts slot 0
                ' again.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The grouping list and the funds list below each return their own DsProCshBo select table,
    ''' and neither type is the same as the other.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetOmnibusGroupingListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DsProCshBo.pBoCshOmnibusGroupSelectDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' A wrong table type in slot 0 surfaces here as InvalidCastException, thrown from
                ' inside the property and not from the constructor, which never inspects the
                ' array.
                Return CType(Me.results(0),DsProCshBo.pBoCshOmnibusGroupSelectDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' One-slot completion returning the omnibus funds select table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetOmnibusFundsListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DsProCshBo.pBoCshOmnibusFundsSelectDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DsProCshBo.pBoCshOmnibusFundsSelectDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean-only completion for a multiple-event reversal.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ReverseCashMultipleEventCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Because the base check runs first, a handler can rely on Error being Nothing and
                ' Cancelled being False whenever this line returns a value.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean-only completion. It has the same single-slot layout as the other reversal
    ''' completions here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class BatchPlacementReversalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean-only completion for adding one reservation. The batch form below has the same
    ''' layout.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class AddCashReservationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The string "False" converts to False here, and a numeric 0 would also convert to
                ' False under VB conversion rules, so any such values from the service read as a
                ' plain False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean-only completion for a batch reservation. The outcome is one Boolean for the whole
    ''' call.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class AddBatchCashReservationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Returns the same reservation table type as GetCshReserveTrnByReserveIDCompletedEventArgs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ListCashReservationTrnCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DsProCshBo.LorvoVexCashReservationTrnDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DsProCshBo.LorvoVexCashReservationTrnDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' One-slot completion carrying the DsProCshBo bank charges table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetBankChargesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DsProCshBo.sp_CalcBankChargesDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DsProCshBo.sp_CalcBankChargesDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean-only completion for the bank charges upload.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class UploadBankChargestoMJCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A one-element array is enough here. Extra slots beyond index 0 are ignored.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Returns the RS_JALVIVIK.DsProGenBo position master history table. GetCshHoldingForNorrotor
    ''' below returns this same type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetCashCurrentHoldingByFundNTradeDateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RS_JALVIVIK.DsProGenBo.LorvoVexPositionMstHstDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RS_JALVIVIK.DsProGenBo.LorvoVexPositionMstHstDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Returns the RS_JALVIVIK.DsProGenBo position transaction table, the type also used by
    ''' GetPositionTrnByqTrnCodeqMasterID and GetCshMaturityForNorrotor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetFRXTrnListingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' Casting this slot to the DsProCshBo table of the same simple name throws
                ' InvalidCastException, because the two live in different namespaces and are
                ' unrelated classes.
                Return CType(Me.results(0),RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean-only completion for an event reversal.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ReverseFRXEventCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean-only completion; slot 0 carries the outcome.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ReverseReverseRepoRecordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' One-slot completion returning the DsProCshBo bond view table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ReverseReverseBondViewCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DsProCshBo.sp_GetReverseRepoBondViewDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing in slot 0 passes through as Nothing, so code that fills a grid from
                ' Result should guard against it.
                Return CType(Me.results(0),DsProCshBo.sp_GetReverseRepoBondViewDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Two-slot completion in which slot 0 holds a plain System.Data.DataTable rather than a typed
    ''' one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ReverseRepoCreateBBBCCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Any DataTable, typed or not, passes this cast, so column names must be checked by the
        ''' handler rather than by the type.
        ''' </summary>
        Public ReadOnly Property v_sDTCol() As System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
        
        ''' <summary>
        ''' The Boolean outcome sits in slot 1. For example, built with results {dt, False},
        ''' v_sDTCol returns dt and Result returns False.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean-only completion for a threshold update.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ReverseRepoUpdateThresholdCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' One-slot completion whose table comes from DsProCshBo.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetMarginByEditqEventTrxIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DsProCshBo.LorvoVexPositionTrnDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' This LorvoVexPositionTrnDataTable is the DsProCshBo one. It is a different type
                ' from the DsProGenBo table with the same name, and the two are not
                ' interchangeable in a cast.
                Return CType(Me.results(0),DsProCshBo.LorvoVexPositionTrnDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' One-slot completion whose table comes from RS_JALVIVIK.DsProGenBo.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetPositionTrnByqTrnCodeqMasterIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' This is the DsProGenBo.LorvoVexPositionTrnDataTable, not the DsProCshBo one
                ' returned by GetMarginByEditqEventTrxID and the GetTransactionby calls.
                Return CType(Me.results(0),RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' GetMarginByqFacilityID returns a DsProGenBo.LorvoVexManualJournalTrnDataTable, and the cast
    ''' needs exactly that type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetMarginByqFacilityIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same raw-array field as every other class here. The manual journal table is read from
        ''' slot 0.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RS_JALVIVIK.DsProGenBo.LorvoVexManualJournalTrnDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RS_JALVIVIK.DsProGenBo.LorvoVexManualJournalTrnDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean-only completion. ReverseMarginByFacilityIDCompletedEventArgs below has the same
    ''' layout.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ReverseMarginCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' An error on the call throws TargetInvocationException here, and the original
                ' exception is available through its InnerException.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean-only completion. Its only slot is index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ReverseMarginByFacilityIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' This LorvoVexPositionMstHstDataTable is the DsProCshBo one. It is not the
    ''' RS_JALVIVIK.DsProGenBo table with the same name that the holding completions return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetUpliftmentListingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DsProCshBo.LorvoVexPositionMstHstDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' Passing a DsProGenBo position master history table in slot 0 would throw
                ' InvalidCastException here despite the matching simple name.
                Return CType(Me.results(0),DsProCshBo.LorvoVexPositionMstHstDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Returns the DsProCshBo position transaction table, looked up by event transaction ID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetTransactionbyqEventTrxIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DsProCshBo.LorvoVexPositionTrnDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DsProCshBo.LorvoVexPositionTrnDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same result type as GetTransactionbyqEventTrxIDCompletedEventArgs, looked up by group ID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetTransactionbyGroupIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DsProCshBo.LorvoVexPositionTrnDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DsProCshBo.LorvoVexPositionTrnDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' One-slot completion returning the DsProCshBo facility transaction table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetFacilitybyFacilityIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DsProCshBo.BoCshFacilityTrnDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' A table derived from BoCshFacilityTrnDataTable also passes this cast, and Result
                ' returns it typed as the base table.
                Return CType(Me.results(0),DsProCshBo.BoCshFacilityTrnDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' GetCshMaturityForNorrotor returns the DsProGenBo position table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetCshMaturityForNorrotorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The result has the same type GetFRXTrnListing and GetPositionTrnByqTrnCodeqMasterID
        ''' expose, so shared row handling applies to all three.
        ''' </summary>
        Public ReadOnly Property Result() As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' GetCshHoldingForNorrotor returns the DsProGenBo holding table, which is the same type
    ''' GetCashCurrentHoldingByFundNTradeDate returns.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetCshHoldingForNorrotorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' This is the RS_JALVIVIK.DsProGenBo type, so it cannot be used where
        ''' GetUpliftmentListing's DsProCshBo table is expected.
        ''' </summary>
        Public ReadOnly Property Result() As RS_JALVIVIK.DsProGenBo.LorvoVexPositionMstHstDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RS_JALVIVIK.DsProGenBo.LorvoVexPositionMstHstDataTable)
            End Get
        End Property
    End Class
    
End Namespace
