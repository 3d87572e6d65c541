' Declares, inside the DataSet subclass DsProGenBo, a set of EventArgs classes that each pair one
' typed row with the System.Data.DataRowAction that describes what happened to it. Each class with
' a constructor takes the row and the action, stores them in two private fields, and returns them
' through read-only Row and Action properties, so a notice's contents are fixed once it exists.
' The classes share no state: each instance holds only its own row and action, and the order in
' which notices are created has no effect. The constructors and properties carry
' DebuggerNonUserCode, so the debugger steps over them by default, and Option Strict Off lets
' callers pass an Integer where a DataRowAction is expected.
Option Strict Off
Option Explicit On

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectCurCorpRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Hands back eventRow as the specific row type, so a handler can read that row's typed
            ''' columns without casting from a general DataRow. The property is ReadOnly, so a
            ''' handler can work with the row but cannot point the notice at a different one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionMstHstSelectCurCorpRow
                Get
                    ' The field is returned without a Nothing check, so a caller that may get a
                    ' notice with no row should test the result before reading columns from it.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Tells the handler what kind of change the row went through, as one DataRowAction
            ''' value such as Add, Change or Delete, so the handler can branch on it before touching
            ''' the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for the IRS holding by stock row type: one row plus the action that describes
        ''' what happened to it, both fixed when the notice is built.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Set once by the constructor and read only through Row; no other member of the class
            ''' assigns it.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
            
            ''' <summary>
            ''' Companion to eventRow. The constructor sets both fields, so Row and Action on any
            ''' notice built with New describe the same change.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Accepts any row, including Nothing, and any DataRowAction value, with no validation.
            ''' Because Option Strict is Off, a caller may pass a plain Integer: New(r, 2) stores
            ''' DataRowAction.Change, and New(r, 16) stores DataRowAction.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow, ByVal action As Global.System.Data.DataRowAction)
                ' Runs the EventArgs base constructor first. EventArgs holds no data of its own,
                ' so everything a handler needs comes from the two fields assigned next.
                MyBase.New
                ' The two assignments are independent, and neither reads the other field, so
                ' swapping their order would change nothing.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Typed as the IRS holding row, so a handler gets that row's generated column
            ''' properties directly instead of looking up columns by name on a general DataRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' DataRowAction is a flags enumeration, so test with = when one exact action is
            ''' expected. For example, Action = DataRowAction.Delete is true only when the stored
            ''' value is 1; a stored 2 (Change) fails that test.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data that ties a CheckRecordCountRow to the DataRowAction reported for it. It does
        ''' nothing beyond storing those two values and returning them.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class CheckRecordCountRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Private, so outside code reaches the row only through the Row property and cannot
            ''' reassign it.
            ''' </summary>
            Private eventRow As CheckRecordCountRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores exactly what it is given. A notice created with DataRowAction.Nothing (value
            ''' 0) is still valid and reports that no change was recorded.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As CheckRecordCountRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Gives the handler the same CheckRecordCountRow that the notice was created with.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As CheckRecordCountRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the stored action with no mapping. If Option Strict Off let an undefined
            ''' number such as 3 in through the constructor, the same 3 comes back out here, and it
            ''' matches none of the single named actions.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' This is the change notice for v_LorvoVexSettlementTrnReversalRow. Like every notice in this
        ''' file, its fields are written only by its constructor.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class v_LorvoVexSettlementTrnReversalRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Private, so the only way to see the settlement reversal row is through the Row
            ''' property below.
            ''' </summary>
            Private eventRow As v_LorvoVexSettlementTrnReversalRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' When built with DataRowAction.Rollback (value 4), the notice reports that the row's
            ''' pending edits were rejected, so the values a handler reads from Row afterwards are
            ''' the ones from before those edits.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As v_LorvoVexSettlementTrnReversalRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Exposes the reversal row so a handler can read its columns through the generated
            ''' typed properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As v_LorvoVexSettlementTrnReversalRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' A handler that cares only about edits can test this for DataRowAction.Change (2);
            ''' Add (16) and Delete (1) come through the same property and need their own branches.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' This is the change notice for pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow. It
        ''' has the same shape as the IRS holding notice above, but the Row types differ, so shared
        ''' handler code can key only on Action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the forward holding row for as long as the notice exists.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' When built with DataRowAction.Commit (value 8), the notice reports that the row's
            ''' pending changes were accepted, so the row's original and current values now match.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the stored row without touching its RowState or values, so reading it has no
            ''' side effects.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the DataRowAction given to the constructor; no member of this class changes
            ''' it later.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for the sp_EodExchangeCheckDCI row type, pairing one such row with one
        ''' DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodExchangeCheckDCIRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Written only in the constructor; the Row property below is the only reader.
            ''' </summary>
            Private eventRow As sp_EodExchangeCheckDCIRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' When built with DataRowAction.Delete (value 1), the row it carries may already be
            ''' marked Deleted. Reading its current column values then throws
            ''' DeletedRowInaccessibleException, so a handler reads the Original version in that
            ''' case.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodExchangeCheckDCIRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the row as sp_EodExchangeCheckDCIRow; check Action before reading columns,
            ''' for the deletion case described at the constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodExchangeCheckDCIRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the stored action. Compare it with named DataRowAction members rather than
            ''' raw numbers, so the test does not depend on the enum's numeric layout.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for the sp_EodLCDCheckBND row type: one row and one action, both set in the
        ''' constructor.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodLCDCheckBNDRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Private, and assigned only by New, so the row a handler reads cannot be replaced
            ''' while the notice is passed around.
            ''' </summary>
            Private eventRow As sp_EodLCDCheckBNDRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' DataRowAction.ChangeOriginal (value 32) reports a change to the row's original
            ''' version rather than to its current one. The constructor accepts it like any other
            ''' action, so a handler has to tell it apart from Change (2) itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodLCDCheckBNDRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the LCD check row the notice was built for.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodLCDCheckBNDRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the action recorded at construction, unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for the sp_EodPYTMCheckBND row type, pairing one such row with the
        ''' DataRowAction reported for it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodPYTMCheckBNDRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As sp_EodPYTMCheckBNDRow
            
            ''' <summary>
            ''' Like any enum field it starts as DataRowAction.Nothing (0) and holds that value
            ''' until the constructor assigns the caller's action.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Takes the row and action and stores both before returning, so a notice is never
            ''' handed out with only one of them set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodPYTMCheckBNDRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the PYTM check row as its own typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodPYTMCheckBNDRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the stored DataRowAction so a handler can decide how to treat the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for the sp_EodPriceCheckDCF row type, carrying one row and its action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodPriceCheckDCFRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The row this notice reports on; set in the constructor and never reassigned.
            ''' </summary>
            Private eventRow As sp_EodPriceCheckDCFRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' DataRowAction.Add (value 16) reports a row newly placed in its table. Such a row has
            ''' no Original version, and reading that version throws VersionNotFoundException, so a
            ''' handler for Add reads only current values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodPriceCheckDCFRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the DCF price check row given to the constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodPriceCheckDCFRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the action; for Add (16), the handler is looking at a row with no earlier
            ''' values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' This is the notice for pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow. Its constructor
        ''' stores the row without checking, so Row can be Nothing if the caller passes Nothing.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the DCI maturity holding row for as long as the notice exists; nothing else in
            ''' the class writes it.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The object reference is not usable until this constructor returns, so no handler can
            ''' see a notice with the row set but the action still at its default of Nothing (0).
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the row typed as pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow, so its
            ''' generated column properties are available without a cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the action given to the constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for the sp_EodPriceCheckIRS row type: one row plus the DataRowAction that
        ''' describes its change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodPriceCheckIRSRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Private and assigned once, so handlers share the row only through Row.
            ''' </summary>
            Private eventRow As sp_EodPriceCheckIRSRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores both arguments as given. Passing DataRowAction.Change (2) reports an edit to
            ''' existing column values; the constructor itself neither checks nor compares the row's
            ''' versions.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodPriceCheckIRSRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the IRS price check row without reading or changing any of its columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodPriceCheckIRSRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the stored DataRowAction; the value is not recomputed from the row's current
            ''' state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for the sp_EodZeroPriceCheckPDT row type, pairing that row with one
        ''' DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodZeroPriceCheckPDTRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Written only by New; the Row property below is its only reader.
            ''' </summary>
            Private eventRow As sp_EodZeroPriceCheckPDTRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Accepts the row and action without validation. Under Option Strict Off, New(r, 0) is
            ''' allowed and stores DataRowAction.Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodZeroPriceCheckPDTRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the PDT zero price check row given to the constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodZeroPriceCheckPDTRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the action stored at construction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' This is the notice for LorvoVexMasterExtHstRow. The class has no members that change state,
        ''' so reading Row or Action any number of times gives the same answer.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexMasterExtHstRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Private, so the history row can be read only through the Row property.
            ''' </summary>
            Private eventRow As LorvoVexMasterExtHstRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Both arguments go straight into the fields; a Nothing row or an action outside the
            ''' named members is stored as is.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexMasterExtHstRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Exposes the master history row through its generated typed properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexMasterExtHstRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the recorded DataRowAction, so a handler can tell, for example, Add (16)
            ''' from Delete (1) before using Row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' This is the notice for pvLorvoVexPositionMstExtHstRow. Its name differs from
        ''' LorvoVexMasterExtHstRow above by the position prefix, and the two event types cannot be
        ''' used in place of each other.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstExtHstRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the position history row; set once by New.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstExtHstRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the row and action exactly as passed and does no other work, so creating a
            ''' notice cannot fail on bad row data.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstExtHstRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the pvLorvoVexPositionMstExtHstRow given to the constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstExtHstRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the stored action without mapping or checking it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' This is the notice for pvLorvoVexDailyTrialBalanceMstGetGSTRow. Action
        ''' ChangeCurrentAndOriginal reports that both row versions were replaced together, so no
        ''' original-versus-current difference is left to compare.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the GST trial balance row; only the constructor writes it.
            ''' </summary>
            Private eventRow As pvLorvoVexDailyTrialBalanceMstGetGSTRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores both arguments. The notice keeps only the row and one action value, with no
            ''' copy of earlier column values, so a handler that needs the before-and-after values
            ''' must read them from the row's versions.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexDailyTrialBalanceMstGetGSTRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the GST trial balance row typed as pvLorvoVexDailyTrialBalanceMstGetGSTRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexDailyTrialBalanceMstGetGSTRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the DataRowAction passed to the constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' This is the notice for pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow. It is built from
        ''' one row and one action, and a change to several rows gives one notice each.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the equity impairment holding row; assigned only in New.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Accepts any row and action with no checks, storing them for Row and Action to
            ''' return.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the impairment holding row the notice was built with.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the stored action; a handler can branch on it before reading the row's
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' This is the notice for pLorvoVexPositionTranSettMasterDetailSelectRow. Do not confuse it
        ''' with the notice for pLorvoVexPositionSettMasterDetailSelectRow that follows, whose name
        ''' lacks Tran.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the settlement master-detail row; set only by the constructor.
            ''' </summary>
            Private eventRow As pLorvoVexPositionTranSettMasterDetailSelectRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the row and action as given. A Nothing row is accepted, and Row will then
            ''' return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionTranSettMasterDetailSelectRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the row typed as pLorvoVexPositionTranSettMasterDetailSelectRow, which is
            ''' what separates this notice from the one that follows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionTranSettMasterDetailSelectRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the recorded DataRowAction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' This is the notice for pLorvoVexPositionSettMasterDetailSelectRow. It is a separate type
        ''' from the Tran variant above, although the two have identical members.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionSettMasterDetailSelectRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the settlement master-detail row; nothing but the constructor writes it.
            ''' </summary>
            Private eventRow As pLorvoVexPositionSettMasterDetailSelectRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Copies the two arguments into the private fields and does nothing else.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionSettMasterDetailSelectRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the row typed as pLorvoVexPositionSettMasterDetailSelectRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionSettMasterDetailSelectRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the action stored at construction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for the sp_EodExchangeCheck row type: one row and the action reported for it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodExchangeCheckRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Private and assigned only in New, so the exchange check row cannot be swapped after
            ''' construction.
            ''' </summary>
            Private eventRow As sp_EodExchangeCheckRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the arguments without validation. Under Option Strict Off, New(r, 1) stores
            ''' DataRowAction.Delete.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodExchangeCheckRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the sp_EodExchangeCheckRow the notice was created with.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodExchangeCheckRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the stored action; with Delete (1), the row's current values may no longer
            ''' be readable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' This is the notice for pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow. It has the same
        ''' layout as the other SelectCurrent holding notices, with Row typed to this row class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the UTF holding row; set once in the constructor.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the row and action as given, with no checks on either.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the row as pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow, so no cast is
            ''' needed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the DataRowAction recorded for the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for the sp_UpdateAccType row type, pairing one row with one DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_UpdateAccTypeRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Private, so the row is reachable only through the Row property below.
            ''' </summary>
            Private eventRow As sp_UpdateAccTypeRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores both arguments; it does not check that the action fits the row's RowState, so
            ''' a mismatched pair is kept as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_UpdateAccTypeRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the sp_UpdateAccTypeRow the notice was built for.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_UpdateAccTypeRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the action fixed at construction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for the sp_EodPriceCheckDLN row type: one row plus its DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodPriceCheckDLNRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Written only by the constructor and read only by Row.
            ''' </summary>
            Private eventRow As sp_EodPriceCheckDLNRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the row and action as passed. Under Option Strict Off, New(r, 8) stores
            ''' DataRowAction.Commit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodPriceCheckDLNRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the DLN price check row given to the constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodPriceCheckDLNRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the stored action; compare with named DataRowAction members rather than raw
            ''' numbers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' This is the notice for LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow. The underscores are
        ''' part of the generated type name and must match the row class exactly.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the trade-date counterparty list row; assigned only in New.
            ''' </summary>
            Private eventRow As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the row and action with no validation, like every constructor in this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the row typed as LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow, so its
            ''' generated column properties can be read directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the DataRowAction recorded for this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
    End Class
    
End Namespace
