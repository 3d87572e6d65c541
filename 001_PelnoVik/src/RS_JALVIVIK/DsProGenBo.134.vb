' Declares one small EventArgs subclass per typed row type, all nested inside the typed DataSet
' class DsProGenBo. Each one pairs a row object with the System.Data.DataRowAction that says what
' happened to that row. Every class follows the same pattern: the constructor runs the EventArgs
' base constructor, copies its two arguments into private fields, and two read-only properties
' return those fields unchanged. Only the constructor writes the fields, so an instance's row and
' action stay fixed once it is built, and a handler may keep it and read it later. No argument is
' checked, so Nothing, or any DataRowAction value including combined flags, passes straight
' through to the properties.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionMstHstSelectCurCorpRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holds the row handed to the constructor. It is written only there and read only
            ''' through Row, so the event cannot later be pointed at another row.
            ''' </summary>
            Private eventRow As pLorvoVexPositionMstHstSelectCurCorpRow
            
            ''' <summary>
            ''' Holds the action as an enum value. Reassigning the caller's variable after
            ''' construction does not change what Action reports.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' The constructor accepts any row, including Nothing, and any DataRowAction without
            ''' validation. For example, New(r, DataRowAction.Add) gives Row = r and Action = Add,
            ''' whose numeric value is 16.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionMstHstSelectCurCorpRow, ByVal action As DataRowAction)
                ' Runs the parameterless EventArgs constructor first. EventArgs keeps no state of
                ' its own, so doing this before setting the fields affects nothing the properties
                ' return.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this getter, so a breakpoint has to
            ''' go in the caller to inspect the value being read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionMstHstSelectCurCorpRow
                Get
                    ' Returns exactly what the constructor received, so it returns Nothing when
                    ' Nothing was passed and handlers must allow for that.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' DataRowAction is a flags enum, so combined values can arrive here. With
                    ' Change Or Commit (2 Or 8 = 10), the test (Action And DataRowAction.Change)
                    ' <> 0 is True, while Action = DataRowAction.Change is False.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Typed as pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow, so the Row
            ''' property hands it back with no cast and Option Strict Off never needs a late-bound
            ''' conversion here.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
            
            ''' <summary>
            ''' Set once in the constructor. Nothing else in the class writes to it.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' An action of DataRowAction.Nothing (0) is stored as-is. A zero action is
                ' therefore indistinguishable from an event built without a meaningful action.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
                Get
                    ' The property is ReadOnly with no setter, which is why the row recorded at
                    ' construction is the only row a handler can ever see from this object.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored enum unchanged. For example, an instance built with
                    ' DataRowAction.Delete (1) always reports 1, even after the row itself is
                    ' later changed or removed.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class CheckRecordCountRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holds a CheckRecordCountRow. The field's static type matches the constructor
            ''' parameter and the Row property, so no conversion happens on the way in or out.
            ''' </summary>
            Private eventRow As CheckRecordCountRow
            
            ''' <summary>
            ''' The DataRowAction stored for this event. It is kept separately from the row, so it
            ''' does not follow the row's RowState after construction.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As CheckRecordCountRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Last step of construction. After this line both fields are final for the
                ' object's lifetime.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As CheckRecordCountRow
                Get
                    ' Hands back the row reference captured at construction. Reading it repeatedly
                    ' gives the same object each time.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' A handler that must react to both Change and ChangeOriginal (2 and 32)
                    ' should test each flag with And, because a single equality check catches only
                    ' one of them.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class v_LorvoVexSettlementTrnReversalRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row field for v_LorvoVexSettlementTrnReversalRow events. It is private, so code
            ''' outside the class can read it only through Row.
            ''' </summary>
            Private eventRow As v_LorvoVexSettlementTrnReversalRow
            
            ''' <summary>
            ''' Action field. It defaults to DataRowAction.Nothing only in principle, since the
            ''' constructor always overwrites it with the caller's value.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As v_LorvoVexSettlementTrnReversalRow, ByVal action As DataRowAction)
                MyBase.New
                ' No null check on row. New(Nothing, DataRowAction.Add) succeeds, and Row then
                ' returns Nothing.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As v_LorvoVexSettlementTrnReversalRow
                Get
                    ' Row is exposed as the specific typed row class, so handlers get that class's
                    ' typed members without casting from DataRow.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Read-only access to the recorded action. Nothing in the class exposes a way
                    ' to change it.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Stores the pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow for this event.
            ''' It is written only by the constructor.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow
            
            ''' <summary>
            ''' Stores the action that accompanies the row. Combined flag values are kept without
            ''' being split apart.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Assigning the action after the row has no ordering effect. Neither property
                ' reads anything until construction has finished.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow
                Get
                    ' Getter only. DebuggerNonUserCode above it means stepping into Row in the
                    ' debugger goes straight through to the caller.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the recorded action. For Rollback (4), (Action And
                    ' DataRowAction.Rollback) <> 0 is True and every other single-flag test is
                    ' False.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodExchangeCheckDCIRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row field typed as sp_EodExchangeCheckDCIRow. Its value is fixed after construction.
            ''' </summary>
            Private eventRow As sp_EodExchangeCheckDCIRow
            
            ''' <summary>
            ''' Action field paired with the row above. Each instance carries exactly one of these
            ''' values, which may itself be a flag combination.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodExchangeCheckDCIRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Both fields are now set. The object exposes them only through the two read-only
                ' properties below.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodExchangeCheckDCIRow
                Get
                    ' Returns the stored sp_EodExchangeCheckDCIRow unchanged, or Nothing if that
                    ' was supplied.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Exposes the stored DataRowAction. Handlers that care only about deletions
                    ' can compare (Action And DataRowAction.Delete) with 0.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodLCDCheckBNDRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private row slot for sp_EodLCDCheckBNDRow events. It is assigned once.
            ''' </summary>
            Private eventRow As sp_EodLCDCheckBNDRow
            
            ''' <summary>
            ''' Private action slot. Because it is an enum, it is copied into the field by value.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodLCDCheckBNDRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The action is kept exactly as passed. For example, ChangeCurrentAndOriginal (64)
                ' stays 64 and is not reduced to Change (2).
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodLCDCheckBNDRow
                Get
                    ' Returns the row field. No lookup or recomputation happens here.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the action field unchanged on every call.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodPYTMCheckBNDRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holds the sp_EodPYTMCheckBNDRow this event refers to.
            ''' </summary>
            Private eventRow As sp_EodPYTMCheckBNDRow
            
            ''' <summary>
            ''' Holds the action value for that row.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodPYTMCheckBNDRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The field names match the other event classes, so the getters below follow the
                ' same shape in every class.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodPYTMCheckBNDRow
                Get
                    ' Handlers reading Row should check for Nothing first when the code that
                    ' builds the event may pass none.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Reports the stored DataRowAction. A value of Commit (8) here tells nothing
                    ' about whether the row has changed since then.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodPriceCheckDCFRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row field for sp_EodPriceCheckDCFRow. It is read only through the Row property.
            ''' </summary>
            Private eventRow As sp_EodPriceCheckDCFRow
            
            ''' <summary>
            ''' Action field. It is assigned only in the constructor.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodPriceCheckDCFRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Once this line runs, the event carries the action for its whole lifetime.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodPriceCheckDCFRow
                Get
                    ' Returns the captured sp_EodPriceCheckDCFRow reference.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the captured action. For Add Or Commit (16 Or 8 = 24), both the Add
                    ' test and the Commit test succeed.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Stores the pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow passed at
            ''' construction.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow
            
            ''' <summary>
            ''' Stores the accompanying DataRowAction.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The action is assigned last. Both assignments finish before the constructor
                ' returns, so no caller ever sees a half-built event.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow
                Get
                    ' Typed getter for the row. It saves handlers from casting a generic DataRow.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Typed getter for the action. The result is a DataRowAction rather than an
                    ' Integer, so comparisons use the enum names.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodPriceCheckIRSRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row field for sp_EodPriceCheckIRSRow events.
            ''' </summary>
            Private eventRow As sp_EodPriceCheckIRSRow
            
            ''' <summary>
            ''' Action field for the same events.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodPriceCheckIRSRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Stores the action without masking, so flag bits outside the usual single values
                ' are kept too.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodPriceCheckIRSRow
                Get
                    ' Returns the row. It is Nothing only if the constructor was given Nothing.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the action set in the constructor.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodZeroPriceCheckPDTRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holds the sp_EodZeroPriceCheckPDTRow for this event.
            ''' </summary>
            Private eventRow As sp_EodZeroPriceCheckPDTRow
            
            ''' <summary>
            ''' Holds this event's action.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodZeroPriceCheckPDTRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' After this the instance is complete. Nothing in the class writes either field
                ' again.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodZeroPriceCheckPDTRow
                Get
                    ' Getter for the stored row. It has no setter, so the row cannot be replaced.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Getter for the stored action. A zero result means the event was built with
                    ' DataRowAction.Nothing.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexMasterExtHstRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row field for LorvoVexMasterExtHstRow events.
            ''' </summary>
            Private eventRow As LorvoVexMasterExtHstRow
            
            ''' <summary>
            ''' Action field for LorvoVexMasterExtHstRow events.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexMasterExtHstRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Records the action. The Action property reads it back unchanged.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexMasterExtHstRow
                Get
                    ' Returns the LorvoVexMasterExtHstRow captured by the constructor.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the captured action. For Delete Or Commit (1 Or 8 = 9), both flags
                    ' test as present.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstExtHstRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Stores the pvLorvoVexPositionMstExtHstRow.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstExtHstRow
            
            ''' <summary>
            ''' Stores the related DataRowAction.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstExtHstRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Final assignment of the constructor. Both values are fixed from here on.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstExtHstRow
                Get
                    ' Returns the stored row reference.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored action value.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row field typed as pvLorvoVexDailyTrialBalanceMstGetGSTRow.
            ''' </summary>
            Private eventRow As pvLorvoVexDailyTrialBalanceMstGetGSTRow
            
            ''' <summary>
            ''' Companion action field.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexDailyTrialBalanceMstGetGSTRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The action arrives by value, so the stored copy does not follow the caller's
                ' variable.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexDailyTrialBalanceMstGetGSTRow
                Get
                    ' Hands back the recorded row.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Hands back the recorded action.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holds the pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow
            
            ''' <summary>
            ''' Holds the action for that row.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Completes construction. The properties are stable from this point on.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow
                Get
                    ' Returns the row. Repeated reads return the same reference.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the action. Repeated reads return the same value.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row field for pLorvoVexPositionTranSettMasterDetailSelectRow events.
            ''' </summary>
            Private eventRow As pLorvoVexPositionTranSettMasterDetailSelectRow
            
            ''' <summary>
            ''' Action field for the same events.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionTranSettMasterDetailSelectRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Stores the action. Handlers see it through Action.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionTranSettMasterDetailSelectRow
                Get
                    ' Returns the stored row.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored action.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionSettMasterDetailSelectRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holds the pLorvoVexPositionSettMasterDetailSelectRow.
            ''' </summary>
            Private eventRow As pLorvoVexPositionSettMasterDetailSelectRow
            
            ''' <summary>
            ''' Holds the accompanying action.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionSettMasterDetailSelectRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Sets the action, the last piece of state the object carries.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionSettMasterDetailSelectRow
                Get
                    ' Row getter. Nothing if Nothing was passed in.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Action getter. It returns the value as passed, flags included.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodExchangeCheckRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row field for sp_EodExchangeCheckRow events.
            ''' </summary>
            Private eventRow As sp_EodExchangeCheckRow
            
            ''' <summary>
            ''' Action field for sp_EodExchangeCheckRow events.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodExchangeCheckRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Action is now fixed for this instance.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodExchangeCheckRow
                Get
                    ' Returns the sp_EodExchangeCheckRow given at construction.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the action given at construction.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holds the pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow
            
            ''' <summary>
            ''' Holds the matching action.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Stores the action exactly as supplied.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow
                Get
                    ' Typed row getter.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Typed action getter.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_UpdateAccTypeRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row field for sp_UpdateAccTypeRow events.
            ''' </summary>
            Private eventRow As sp_UpdateAccTypeRow
            
            ''' <summary>
            ''' Action field for sp_UpdateAccTypeRow events.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_UpdateAccTypeRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The action is set last, after which the object is complete.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_UpdateAccTypeRow
                Get
                    ' Returns the recorded sp_UpdateAccTypeRow.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the recorded action.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodPriceCheckDLNRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holds the sp_EodPriceCheckDLNRow.
            ''' </summary>
            Private eventRow As sp_EodPriceCheckDLNRow
            
            ''' <summary>
            ''' Holds the action that goes with it.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodPriceCheckDLNRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Final assignment. The action does not change after this.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodPriceCheckDLNRow
                Get
                    ' Returns the row stored by the constructor.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the action stored by the constructor.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Partial Public Class LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Declared Partial, unlike the classes above. It takes a
            ''' LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow and an action and stores them the
            ''' same way.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow, ByVal action As DataRowAction)
                ' Runs the EventArgs base constructor before the two fields are set.
                MyBase.New
                ' Stores the row in eventRow, exactly as the other constructors in this file do.
                Me.eventRow = row
                ' Stores the action in eventAction without validation, so any DataRowAction value,
                ' including combined flags, is kept.
                Me.eventAction = action
            End Sub
            
        End Class
        
    End Class
    
End Namespace
