' Defines, inside the DsProGenBo DataSet, one event-argument class for each typed row kind. Each
' class pairs a strongly typed row reference with the DataRowAction describing what happened to
' that row. Every class has the same shape: the constructor stores both values in private fields,
' and two read-only properties return them unchanged, so an instance cannot be altered after it is
' built. Handlers therefore receive the row already typed and can use its own members without
' casting from DataRow. No class checks its arguments, so whatever row and action the raiser
' passes, including Nothing for the row, is exactly what handlers read.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RenvaNor

Partial Public Class DsProGenBo
    Inherits DataSet
    
    ''' <summary>
    ''' Pairs a pGetTrnTotFVCostByFundByDateRow with the DataRowAction applied to it, for use as the
    ''' argument of a change notification about that row type. GeneratedCodeAttribute marks the
    ''' class as tool-produced, which code analysis tools commonly use to leave it out of their
    ''' checks. Deriving from System.EventArgs lets it be the second argument of a standard sender/e
    ''' handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pGetTrnTotFVCostByFundByDateRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' Assigned once by the constructor and never reassigned, because the class has no setter.
        ''' Row returns this reference as it stands.
        ''' </summary>
        Private eventRow As pGetTrnTotFVCostByFundByDateRow
        
        ''' <summary>
        ''' DataRowAction is an enumeration, so this field holds the action value itself. It is
        ''' written only in New.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        ''' <summary>
        ''' DebuggerNonUserCodeAttribute makes the debugger step over these small members when only
        ''' user code is debugged, so a breakpoint placed inside them may not be hit in that mode.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pGetTrnTotFVCostByFundByDateRow, ByVal action As System.Data.DataRowAction)
            ' Runs the parameterless System.EventArgs constructor. EventArgs keeps no instance
            ' data, so this call adds nothing to the object's state.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pGetTrnTotFVCostByFundByDateRow
            Get
                ' The row comes back typed as pGetTrnTotFVCostByFundByDateRow, so a handler
                ' reaches its members without a cast from DataRow.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' Returns exactly the action passed to New; the class never derives, maps or
                ' changes it.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same row-plus-action shape, carrying a pGetMVFCByAssetClassRow. Row's declared type is fixed
    ''' per class, so code that handles several row kinds cannot share one typed handler across
    ''' these classes; such code would have to work through a common base such as EventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pGetMVFCByAssetClassRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' The row whose change is reported. Every read through Row yields this same reference for
        ''' the life of the instance.
        ''' </summary>
        Private eventRow As pGetMVFCByAssetClassRow
        
        ''' <summary>
        ''' Holds the DataRowAction that applied to the row. Nothing outside New writes it, so two
        ''' reads of Action on one instance give the same value.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pGetMVFCByAssetClassRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pGetMVFCByAssetClassRow
            Get
                ' If the reported action is Delete and the row's RowState has already become
                ' Deleted, reading its current column values throws
                ' DeletedRowInaccessibleException. In that state a handler must read values with
                ' DataRowVersion.Original.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' Read-only, so a handler cannot replace the action to influence the code that
                ' raised the event.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for a change to one pLorvoVexPositionTrnFundBrokerExpRow. Handlers should take the
    ''' row only from Row, since it is typed as pLorvoVexPositionTrnFundBrokerExpRow and needs no cast.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexPositionTrnFundBrokerExpRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' Private, so the only way out is the typed Row property described above.
        ''' </summary>
        Private eventRow As pLorvoVexPositionTrnFundBrokerExpRow
        
        ''' <summary>
        ''' Set in New together with eventRow, so the action always describes the row this instance
        ''' was built with.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexPositionTrnFundBrokerExpRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexPositionTrnFundBrokerExpRow
            Get
                ' No lookup or copy happens here; the getter returns the stored field directly.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' A handler that cares about only some actions should compare against this value
                ' explicitly. DataRowAction.Nothing is 0, so a bit test such as (Action And
                ' DataRowAction.Change) <> 0 is false when the action is Nothing.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for a change to one pLorvoVexPositionTrnComBrokerExpRow. It is kept separate from
    ''' the FundBrokerExp variant because each Row property is typed to its own row class, so a
    ''' handler written for one cannot be attached to the other's event without a compile error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexPositionTrnComBrokerExpRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' Stored reference to the pLorvoVexPositionTrnComBrokerExpRow being reported; it stays
        ''' fixed for the life of the instance.
        ''' </summary>
        Private eventRow As pLorvoVexPositionTrnComBrokerExpRow
        
        ''' <summary>
        ''' Holds the action for the row above. Because it is a value field, it reads as
        ''' DataRowAction.Nothing only if New was given that value, since New always assigns it.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexPositionTrnComBrokerExpRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexPositionTrnComBrokerExpRow
            Get
                ' Handlers reading several columns can keep this reference in a local. Each call
                ' returns the same object, so this only shortens the code and does not change any
                ' result.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' The action passed at construction, unchanged; the class offers no way to combine
                ' or update it.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for changes to sp_TaxGainsDisposalByFundRow. It overrides no Equals or
    ''' GetHashCode, so two instances built from the same row and action are still distinct objects
    ''' and compare unequal.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_TaxGainsDisposalByFundRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' Holds the sp_TaxGainsDisposalByFundRow passed to New. Private, with Row as its only
        ''' reader.
        ''' </summary>
        Private eventRow As sp_TaxGainsDisposalByFundRow
        
        ''' <summary>
        ''' Action for the row above, fixed at construction.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_TaxGainsDisposalByFundRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_TaxGainsDisposalByFundRow
            Get
                ' Returns the stored row as-is. Whether that row is still attached to a table
                ' depends on what was done to it, not on this class.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' Single read-only accessor for the action. There is no method that interprets it,
                ' so every handler decides for itself what each action means.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument for sp_GetFinYearStartRow changes. It holds no handlers or delegates itself;
    ''' it is only the payload, so subscribing and raising belong to the event that declares it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_GetFinYearStartRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' The row of type sp_GetFinYearStartRow the notification refers to; assigned only in New.
        ''' </summary>
        Private eventRow As sp_GetFinYearStartRow
        
        ''' <summary>
        ''' The action paired with eventRow, assigned only in New.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_GetFinYearStartRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_GetFinYearStartRow
            Get
                ' Typed return: a handler for this event never needs CType or DirectCast to reach
                ' the row's own members.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' Returns the stored action without validation. An out-of-range numeric value cast
                ' to DataRowAction would come back unchanged.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries an sp_GetFinYearEndRow and its action. Action can be any DataRowAction member: for
    ''' example Add for a row newly placed in a table, Change for an edited row, Commit after
    ''' AcceptChanges, or Rollback after RejectChanges.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_GetFinYearEndRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' The row reported by this event; the only writer is the constructor below.
        ''' </summary>
        Private eventRow As sp_GetFinYearEndRow
        
        ''' <summary>
        ''' The action for eventRow; the only writer is the constructor below.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_GetFinYearEndRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_GetFinYearEndRow
            Get
                ' Gives the same reference on every call, so a handler comparing it with another
                ' row reference by Is gets a stable answer.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' Returns the action captured at construction, even if the row has changed state
                ' since then.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for a change to one pLorvoVexSettlementMasterDetailSelectRow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexSettlementMasterDetailSelectRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' Holds the pLorvoVexSettlementMasterDetailSelectRow passed to New. Later changes to that
        ''' row are visible through Row, because only the reference is kept here.
        ''' </summary>
        Private eventRow As pLorvoVexSettlementMasterDetailSelectRow
        
        ''' <summary>
        ''' Holds the action captured with the row. Unlike the row's RowState, this value does not
        ''' follow later edits.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexSettlementMasterDetailSelectRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexSettlementMasterDetailSelectRow
            Get
                ' Gives back the stored row reference directly.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' Gives back the stored action directly.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for a change to one pLorvoVexPositionTrnLookUpRow, carrying the row and the action
    ''' applied to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexPositionTrnLookUpRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' Row half of the pair for pLorvoVexPositionTrnLookUpRow; private, with no setter.
        ''' </summary>
        Private eventRow As pLorvoVexPositionTrnLookUpRow
        
        ''' <summary>
        ''' Action half of the pair; private, with no setter.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexPositionTrnLookUpRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexPositionTrnLookUpRow
            Get
                ' Returns Nothing only if New was given Nothing; otherwise it always returns the
                ' constructor's row.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' Returns the stored DataRowAction with no mapping.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for a change to one pLorvoVexDailyTrialBalanceMstGetRetainProfitRow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' Holds the pLorvoVexDailyTrialBalanceMstGetRetainProfitRow the event concerns.
        ''' </summary>
        Private eventRow As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow
        
        ''' <summary>
        ''' Holds the action applied to that row.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow
            Get
                ' A handler that must read values of a row marked Deleted should use the row's
                ' Original version rather than this reference's current values.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' Value the raiser chose for this change, returned verbatim.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for a change to one v_LorvoVexDailyTBMstRow. The row reference and the action are
    ''' both fixed at construction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class v_LorvoVexDailyTBMstRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' The v_LorvoVexDailyTBMstRow this notification reports.
        ''' </summary>
        Private eventRow As v_LorvoVexDailyTBMstRow
        
        ''' <summary>
        ''' The DataRowAction paired with that row.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As v_LorvoVexDailyTBMstRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As v_LorvoVexDailyTBMstRow
            Get
                ' Returns the reference given to New.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' Returns the action given to New.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for a change to one pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' Stored pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow; no other member reads or changes
        ''' it apart from Row.
        ''' </summary>
        Private eventRow As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
        
        ''' <summary>
        ''' Stored action; no other member reads or changes it apart from Action.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
            Get
                ' Typed access to the reported row.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' Typed access to the reported action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for a change to one pv_LorvoVexDailyTBMstEndOfYearRolloverRow, carrying the row and
    ''' its DataRowAction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' Holds the pv_LorvoVexDailyTBMstEndOfYearRolloverRow, set in New.
        ''' </summary>
        Private eventRow As pv_LorvoVexDailyTBMstEndOfYearRolloverRow
        
        ''' <summary>
        ''' Holds its action, set in New.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pv_LorvoVexDailyTBMstEndOfYearRolloverRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pv_LorvoVexDailyTBMstEndOfYearRolloverRow
            Get
                ' The same reference every time; reading it has no side effects.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' The same value every time; reading it has no side effects.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument for BoAAACPExpoHstRow changes. It has the same members as the other classes
    ''' here, differing only in the row type it carries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class BoAAACPExpoHstRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' Row reference, private to the class and fixed after New.
        ''' </summary>
        Private eventRow As BoAAACPExpoHstRow
        
        ''' <summary>
        ''' Action value, private to the class and fixed after New.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As BoAAACPExpoHstRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As BoAAACPExpoHstRow
            Get
                ' Typed as BoAAACPExpoHstRow, so a handler written for
                ' BoAAACPExpoMstRowChangeEvent below cannot read this property without a cast.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' The action exactly as supplied.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument for BoAAACPExpoMstRow changes. It is a separate type from the Hst class
    ''' above, so their events take different handler signatures.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class BoAAACPExpoMstRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' The BoAAACPExpoMstRow the event refers to.
        ''' </summary>
        Private eventRow As BoAAACPExpoMstRow
        
        ''' <summary>
        ''' The action applied to that row.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As BoAAACPExpoMstRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As BoAAACPExpoMstRow
            Get
                ' Returns the stored row with no state check, so the caller must consider its
                ' RowState before reading values.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' Returns the stored action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries an sp_GenAccountMovementRow and its DataRowAction to change handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_GenAccountMovementRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' Reported row, assigned once.
        ''' </summary>
        Private eventRow As sp_GenAccountMovementRow
        
        ''' <summary>
        ''' Reported action, assigned once.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_GenAccountMovementRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_GenAccountMovementRow
            Get
                ' Direct field read, so it costs the same however often handlers call it.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' Direct field read of the action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries an sp_AccMovementDtlRow and its DataRowAction to change handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_AccMovementDtlRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' Row held for the Row property.
        ''' </summary>
        Private eventRow As sp_AccMovementDtlRow
        
        ''' <summary>
        ''' Action held for the Action property.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_AccMovementDtlRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_AccMovementDtlRow
            Get
                ' Returns the row passed to New.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' Returns the action passed to New.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for a change to one pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' The pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow reported by the event.
        ''' </summary>
        Private eventRow As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
        
        ''' <summary>
        ''' Its accompanying action.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
            Get
                ' Typed row access that needs no cast.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' The action unchanged since construction.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for a change to one pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' The pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow reported by the event.
        ''' </summary>
        Private eventRow As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
        
        ''' <summary>
        ''' Its accompanying action.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
            Get
                ' Returns the stored row.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' Returns the stored action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for a change to one pLorvoVexSettlementTrnSelectTotRoundingAdjRow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' Holds the pLorvoVexSettlementTrnSelectTotRoundingAdjRow for Row.
        ''' </summary>
        Private eventRow As pLorvoVexSettlementTrnSelectTotRoundingAdjRow
        
        ''' <summary>
        ''' Holds the action for Action.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexSettlementTrnSelectTotRoundingAdjRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexSettlementTrnSelectTotRoundingAdjRow
            Get
                ' The stored row, with no copy made here.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' The stored action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for a change to one pLorvoVexPositionMstHstSelectActiveFundListRow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' Holds the pLorvoVexPositionMstHstSelectActiveFundListRow for Row.
        ''' </summary>
        Private eventRow As pLorvoVexPositionMstHstSelectActiveFundListRow
        
        ''' <summary>
        ''' Holds the action for Action.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexPositionMstHstSelectActiveFundListRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexPositionMstHstSelectActiveFundListRow
            Get
                ' Returns the stored row reference.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' Returns the stored DataRowAction.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for a change to one pLorvoVexManualJournalTrnSelectExpImpRow, carrying the row and
    ''' its DataRowAction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexManualJournalTrnSelectExpImpRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' Row captured for the pLorvoVexManualJournalTrnSelectExpImpRow event.
        ''' </summary>
        Private eventRow As pLorvoVexManualJournalTrnSelectExpImpRow
        
        ''' <summary>
        ''' Action captured with it.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexManualJournalTrnSelectExpImpRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexManualJournalTrnSelectExpImpRow
            Get
                ' Returns the captured row.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' Returns the captured action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Last event-argument class in the file, carrying a pGetLimitPercentageRow and its
    ''' DataRowAction with the same immutable two-field layout as every class above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pGetLimitPercentageRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' Row reference, written only by New.
        ''' </summary>
        Private eventRow As pGetLimitPercentageRow
        
        ''' <summary>
        ''' Action value, written only by New.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pGetLimitPercentageRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pGetLimitPercentageRow
            Get
                ' Typed row access for pGetLimitPercentageRow handlers.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' The action exactly as supplied at construction.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class

End Namespace
