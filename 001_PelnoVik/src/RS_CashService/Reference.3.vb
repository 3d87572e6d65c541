' Wraps the outcome of asynchronous cash-service calls so that a completion handler can read them
' as typed values. Each class stores the raw output array it is given and hands exception,
' cancellation and user state to AsyncCompletedEventArgs. Each typed property first calls
' RaiseExceptionIfNecessary, then casts one fixed slot of that array. Whoever builds the arguments
' must fill each slot in the order the properties read it, and readers should check Error or
' Cancelled before touching the results. All but the first class read only slot 0; the first also
' reads a Boolean from slot 1.
Option Strict On
Option Explicit On

Imports System

Namespace RS_CashService
    
    ''' <summary>
    ''' The debugger steps over these members, and the GeneratedCode attribute tags the class with
    ''' the System.ServiceModel tool name; neither attribute changes runtime behaviour.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DeleteFoCshProposeDealCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw outputs by position: slot 0 holds the propose-transaction table and slot 1 holds the
        ''' Boolean outcome, so this array must have at least two elements.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base class keeps exception, cancelled and userState and exposes them as Error,
        ''' Cancelled and UserState; only the results array is kept here.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array reference is stored without copying, so later changes the caller makes to
            ' its elements show through these properties.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property r_DTProposeTrn() As DsProCshFo.FoCshProposeTrnDataTable
            Get
                ' Throws a TargetInvocationException wrapping Error when the call failed, or an
                ' InvalidOperationException when it was cancelled, so a failed call never yields a
                ' table from this getter.
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot gives back Nothing, and an object of any other type raises
                ' InvalidCastException; Option Strict On is why the narrowing from Object must be
                ' spelled out with CType.
                Return CType(results(0),DsProCshFo.FoCshProposeTrnDataTable)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' The error check is repeated here because either property may be read first, and
                ' neither depends on the other having run.
                Me.RaiseExceptionIfNecessary
                ' Reads slot 1. For example, results = {table, True} makes r_DTProposeTrn return
                ' table and Result return True. A Nothing slot converts to False rather than
                ' throwing, and an array with only one element raises IndexOutOfRangeException.
                Return CType(results(1),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' A single-value variant in which only slot 0 carries the Boolean outcome.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class AddTBFundBankDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passing exception as Nothing and cancelled as False marks the call as successful,
            ' which lets Result read the array without throwing.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The CType conversion from Object to Boolean turns a Nothing slot into False, so
                ' a missing value cannot be told apart from a genuine False result here.
                Return CType(results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class UploadCashPlacementCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' A one-slot array is enough here, because only index 0 is read.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Reading Result after a cancellation throws instead of returning False, so
                ' handlers should test Cancelled first if they must not throw.
                Me.RaiseExceptionIfNecessary
                Return CType(results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class UploadProposeTrnCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' A results array that is Nothing is accepted here, but Result will later fail with
        ''' NullReferenceException once the error check passes.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 must hold a Boolean or a value CType can convert to Boolean, such as the
                ' string "True"; anything else raises InvalidCastException.
                Return CType(results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class UpdatePostionTrnTranIncomeByEventIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The userState object passes through unchanged to the base class, so a handler can match
        ''' this completion to the call that started it.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The outcome is read from slot 0 only after the base class confirms there was no
                ' error and no cancellation.
                Return CType(results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class UpdatePostionTrnCashRollOverFlagByEventIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The same array instance is kept, so the Boolean read later reflects whatever slot 0
            ' holds at that moment.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Boolean is a value type, so a Nothing slot yields False here instead of the
                ' Nothing that the table-typed getters would return.
                Return CType(results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetCashTrnListingByFundAndDateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a typed table from DsProGenBo, unlike most of its neighbours, which use the
        ''' DsProCshFo or DsProCshBo data sets.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DsProGenBo.LorvoVexPositionTrnDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast needs the exact generated table type or a subclass of it; a plain
                ' DataTable in slot 0 raises InvalidCastException.
                Return CType(results(0),DsProGenBo.LorvoVexPositionTrnDataTable)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetCashLimitEngineCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 carries an untyped System.Data.DataTable, so callers read its columns by name or
        ''' index rather than through typed rows.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' Because the target type is the base DataTable, any typed table placed in slot 0
                ' also passes this cast.
                Return CType(results(0),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class getDataForRptCshPlacementSlipCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' As with every class here, exception and cancellation are not inspected in the
        ''' constructor; they only take effect when Result is read.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DsProCshFo.rptCshPlacementSlipToTrusteeDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the report table only after the error check, and a Nothing slot comes
                ' back as Nothing, so callers binding it to a report should test for that.
                Return CType(results(0),DsProCshFo.rptCshPlacementSlipToTrusteeDataTable)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class getDataForRptCshHoldingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Construction never fails on bad input; a wrong type or missing slot only shows up when
        ''' Result is read.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DsProCshFo.sp_RptCshHoldingDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' Each read repeats the error check and the cast, so callers that need the table
                ' often may keep it in a local variable.
                Return CType(results(0),DsProCshFo.sp_RptCshHoldingDataTable)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetGlobalLimitCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The base class records the error and cancel flags that the getter checks later; the
        ''' array itself is not validated here.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DsProCshBo.sp_GenGlobalLimitDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 must hold a DsProCshBo global-limit table; the wrong generated table type
                ' raises InvalidCastException even if its columns match.
                Return CType(results(0),DsProCshBo.sp_GenGlobalLimitDataTable)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetRepoMaturityByPaymentEntityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The results array is stored for the single getter below, which reads only index 0.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DsProCshBo.pCshGetRepoMaturityByPaymentEntityDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' An empty results array passes the error check and then raises
                ' IndexOutOfRangeException on this index.
                Return CType(results(0),DsProCshBo.pCshGetRepoMaturityByPaymentEntityDataTable)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CheckCashFlowExistsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' A plain Boolean outcome in slot 0, with the same layout as the other Boolean-returning
        ''' classes in this file.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot reads as False, so an existence check with no value reports that
                ' nothing exists rather than failing.
                Return CType(results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetAll_FoCshBankDetailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' This class and the next two read the same _FoCshBankDetailDataTable type from slot 0, so
        ''' one handler can process all three once the arguments are cast.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DsProCshFo._FoCshBankDetailDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' The leading underscore is part of the generated table's type name and must match
                ' exactly for the cast to succeed.
                Return CType(results(0),DsProCshFo._FoCshBankDetailDataTable)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Get_FoCshBankDetailByFund_CurrencyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The array is kept by reference, and the getter casts its first element to the
        ''' bank-detail table.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DsProCshFo._FoCshBankDetailDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' After the error check, a Nothing slot returns Nothing, and a table of another
                ' type raises InvalidCastException.
                Return CType(results(0),DsProCshFo._FoCshBankDetailDataTable)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Get_FoCshBankDetailByFund_NonSelectedCurrencyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same layout as the two bank-detail classes above: a single table in slot 0.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DsProCshFo._FoCshBankDetailDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' Reading Result on a cancelled call raises InvalidOperationException, and the
                ' inner error of a failed call is carried by the TargetInvocationException that is
                ' thrown.
                Return CType(results(0),DsProCshFo._FoCshBankDetailDataTable)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetCshFlowByIDDateFundNTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The results array is stored as-is, and its slot 0 is expected to hold a DsProCshBo
        ''' cash-flow table.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast targets the DsProCshBo cash-flow table type exactly as declared, so
                ' slot 0 must hold that table or Nothing.
                Return CType(results(0),DsProCshBo.aaDORDAVIOCashFlowTrnDataTable)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetFoCshTranByBreachIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' This class and the next one, plus the placement listing further down, all return
        ''' FoCshPositionTrnDataTable from slot 0.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DsProCshFo.FoCshPositionTrnDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' A failed call never reaches this cast, because the error check above throws
                ' first.
                Return CType(results(0),DsProCshFo.FoCshPositionTrnDataTable)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetFoCshPositionTrnTranApprovalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Exception, cancellation and user state go to the base class; only the output array stays
        ''' here.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DsProCshFo.FoCshPositionTrnDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' The returned table is the very object placed in slot 0, not a copy, so changes a
                ' handler makes to its rows are seen by anyone else holding it.
                Return CType(results(0),DsProCshFo.FoCshPositionTrnDataTable)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class EditPlacementOmnibusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' A Boolean-outcome class; slot 0 carries the result.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Without the error check, a failed call whose array holds Nothing would quietly
                ' read as False instead of raising the failure.
                Return CType(results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class UploadCashPoolFundCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The same single Boolean layout as the other upload classes in this file.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict, the Object in slot 0 can only become a Boolean through an
                ' explicit CType conversion.
                Return CType(results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetAllPlacementExceptCbyFundGrpCodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The results array is kept for the position-transaction table read from slot 0.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DsProCshFo.FoCshPositionTrnDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' Shares its return type with the two position-transaction classes above; only the
                ' slot 0 contents differ from call to call.
                Return CType(results(0),DsProCshFo.FoCshPositionTrnDataTable)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetFoCshBufferSettingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' This class and the next one both read FoCshBufferSettingCalsavoDataTable from slot 0.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DsProCshFo.FoCshBufferSettingCalsavoDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' A wrong object type in slot 0 raises InvalidCastException, and a Nothing slot
                ' returns Nothing.
                Return CType(results(0),DsProCshFo.FoCshBufferSettingCalsavoDataTable)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetFoCshBufferSettingByFundCodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same layout as the buffer-setting class above.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DsProCshFo.FoCshBufferSettingCalsavoDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' The error and cancellation checks run on every read, not once at construction.
                Return CType(results(0),DsProCshFo.FoCshBufferSettingCalsavoDataTable)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class UploadNorrotorCashFlowCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The single output array holds the Boolean upload outcome at index 0.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The read throws when the call failed or was cancelled; otherwise slot 0 converts
                ' to True or False, and Nothing becomes False.
                Return CType(results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class EmailPlacementSlipCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The last Boolean-outcome class; its array layout matches the other single-slot classes.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing or missing value reads as False, but only after the base class has
                ' ruled out an error or a cancellation.
                Return CType(results(0),Boolean)
            End Get
        End Property
    End Class
    
End Namespace
