' Defines the event-argument classes nested in the typed DataSet dsCALSAVOGeneral. Each one pairs
' a strongly typed row with the DataRowAction that says what happened to that row. A caller builds
' an instance with the constructor, which stores both values in private fields. Handlers then read
' them back through the read-only Row and Action properties. The classes share no state, so each
' instance carries only the two values it was built with, and the order in which the properties
' are read does not matter.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        Partial Public Class aaDORDAVIOPriceChangeLimitCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Returns the typed row the event concerns. Read Action before touching the row's
            ''' columns: when Action is DataRowAction.Delete, reading the deleted row's current
            ''' values throws, while its original version can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOPriceChangeLimitCalsavoRow
                Get
                    ' Returns the field unchanged, with no copy and no lookup, so two reads in one
                    ' handler give the same row object.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Says what kind of change the event reports. DataRowAction is a flags enumeration:
            ''' Nothing is 0, Delete 1, Change 2, Rollback 4, Commit 8, Add 16, ChangeOriginal 32
            ''' and ChangeCurrentAndOriginal 64.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored enumeration value. Because ChangeCurrentAndOriginal is
                    ' 64, a test such as Action = DataRowAction.Change does not match it. A
                    ' handler that must react to every edit has to test Change, ChangeOriginal and
                    ' ChangeCurrentAndOriginal separately.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _CollateParamRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holds the row passed to the constructor. Nothing in this class checks it, so a
            ''' Nothing row is stored and later returned as Nothing by Row.
            ''' </summary>
            Private eventRow As _CollateParamRow
            
            ''' <summary>
            ''' Holds the action as a value-type copy. A later change to the caller's variable does
            ''' not affect what Action reports.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Captures the row and the action in one step. Neither argument is checked, and an
            ''' integer cast to DataRowAction that matches no named value, such as 3, is kept as it
            ''' is.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _CollateParamRow, ByVal action As DataRowAction)
                ' Runs the parameterless EventArgs constructor. EventArgs carries no data of its
                ' own, so this instance holds only the two fields set below.
                MyBase.New
                ' Stores the row reference itself, so a handler that edits columns through Row is
                ' editing the very row the event was raised for.
                Me.eventRow = row
                ' Sets the action last. The order of the two assignments has no effect, because
                ' neither depends on the other.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the typed row, so handlers can read its columns without casting a plain
            ''' DataRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _CollateParamRow
                Get
                    ' Returns exactly what the constructor stored, including Nothing if Nothing
                    ' was passed.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Reports the change type. Add is 16 and Delete is 1, for example, so a handler can
            ''' branch on insertion versus removal.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the value fixed at construction. No setter exists and the field is
                    ' private, so this getter is the only way to read it from outside.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _CollateParamSettingRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Keeps the row this event describes. The field is written only by the constructor
            ''' below.
            ''' </summary>
            Private eventRow As _CollateParamSettingRow
            
            ''' <summary>
            ''' Keeps the action for this event. Because DataRowAction is a flags type, combined
            ''' values such as Add Or Commit (16 + 8 = 24) can be stored here unchanged.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Stores both arguments without validation. The caller decides which action value
            ''' matches the row's state.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _CollateParamSettingRow, ByVal action As DataRowAction)
                ' Calls the base EventArgs constructor before the fields are set. The base type
                ' adds no state that could conflict with them.
                MyBase.New
                ' Keeps the reference, not a snapshot. If another handler changes the row
                ' afterwards, later reads through Row see the new values.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Exposes the row typed as _CollateParamSettingRow, so handlers can use its members
            ''' without converting from DataRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _CollateParamSettingRow
                Get
                    ' Returns the field directly, so Row is cheap to call repeatedly inside a
                    ' handler.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Reports the change. Commit (8) follows an accept of pending changes, and Rollback
            ''' (4) follows a rejection that restores the original values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored action, which never changes for the life of this instance
                    ' within the members shown.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_CollateParamInsertUpdateRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row for this event. It is typed as sp_CollateParamInsertUpdateRow, so only rows of
            ''' that type can be passed in.
            ''' </summary>
            Private eventRow As sp_CollateParamInsertUpdateRow
            
            ''' <summary>
            ''' Action paired with the row above. The two fields together are the whole state of the
            ''' instance.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Builds the event arguments from a row and an action. There is no overload that takes
            ''' only one of them, so both must be supplied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_CollateParamInsertUpdateRow, ByVal action As DataRowAction)
                ' The base constructor has no parameters and does no work beyond object setup.
                MyBase.New
                ' Assigns the row. A Nothing argument is accepted here and will surface only when
                ' a handler dereferences Row.
                Me.eventRow = row
                ' Assigns the action. The zero value, DataRowAction.Nothing, is a legal input and
                ' is stored as given.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Row property for sp_CollateParamInsertUpdateRow events. It is read-only, so handlers
            ''' cannot swap in a different row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_CollateParamInsertUpdateRow
                Get
                    ' Gives back the reference stored by the constructor.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Change type for this row. A value of Change (2) means the current version was
            ''' edited, while ChangeOriginal (32) means only the original version was.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored action with no translation.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOSqlEnqCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Typed row reference for aaDORDAVIOSqlEnqCalsavoRow events. It is set once by the
            ''' constructor.
            ''' </summary>
            Private eventRow As aaDORDAVIOSqlEnqCalsavoRow
            
            ''' <summary>
            ''' Stored change type. Because DataRowAction is a value type, a copy lives here.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Takes the row first and the action second. Passing them in swapped order will not
            ''' compile, because the parameter types differ.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOSqlEnqCalsavoRow, ByVal action As DataRowAction)
                ' Base EventArgs construction. No event data is held in the base class.
                MyBase.New
                ' Captures the row that the action applies to.
                Me.eventRow = row
                ' Captures the action. Any integer value cast to DataRowAction is kept, including
                ' combinations of flags.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the aaDORDAVIOSqlEnqCalsavoRow. When Action is Delete, use the row's
            ''' original version to read values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOSqlEnqCalsavoRow
                Get
                    ' Plain field read with no side effects.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Action reported with this row. Compare it with And against a single flag when
            ''' combined values may appear, for example (Action And DataRowAction.Add) &lt;&gt; 0.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the value stored at construction.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _RptMailListRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row for _RptMailListRow events. It is stored as given, with no check for Nothing.
            ''' </summary>
            Private eventRow As _RptMailListRow
            
            ''' <summary>
            ''' Action for this event. Its default would be Nothing (0), but the constructor always
            ''' assigns it.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Sole constructor. Both fields are set here and nowhere else in this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _RptMailListRow, ByVal action As DataRowAction)
                ' Invokes the parameterless base constructor of EventArgs.
                MyBase.New
                ' Stores the same row object the caller holds, so edits made through either
                ' reference are visible through the other.
                Me.eventRow = row
                ' Stores the action value.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Typed access to the _RptMailListRow carried by this event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _RptMailListRow
                Get
                    ' Returns the stored reference, unchanged since construction.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Tells handlers what happened to the row. For example, Add (16) right after insertion
            ''' or Delete (1) after removal.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the action given to the constructor.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _RptWidgetUserRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row reference typed as _RptWidgetUserRow.
            ''' </summary>
            Private eventRow As _RptWidgetUserRow
            
            ''' <summary>
            ''' Action value carried alongside the row.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Pairs a _RptWidgetUserRow with its action. No copying or checking is done on either
            ''' argument.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _RptWidgetUserRow, ByVal action As DataRowAction)
                ' EventArgs base construction. It comes before the field assignments, as the
                ' language requires.
                MyBase.New
                ' Keeps the reference to the row.
                Me.eventRow = row
                ' Keeps the action.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Exposes the _RptWidgetUserRow. It returns Nothing if the event was built with
            ''' Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _RptWidgetUserRow
                Get
                    ' Direct return of the field.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Reports the change type for the widget-user row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the action fixed at construction.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _RptWidgetRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row typed as _RptWidgetRow. It is written once by the constructor.
            ''' </summary>
            Private eventRow As _RptWidgetRow
            
            ''' <summary>
            ''' Matching action for the row above.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Stores a _RptWidgetRow together with the action that applied to it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _RptWidgetRow, ByVal action As DataRowAction)
                ' Calls the EventArgs constructor, which takes no arguments.
                MyBase.New
                ' Row reference saved for the Row property.
                Me.eventRow = row
                ' Action saved for the Action property.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the _RptWidgetRow this event describes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _RptWidgetRow
                Get
                    ' Field read only; nothing is computed.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Action for the _RptWidgetRow event. ChangeCurrentAndOriginal (64) means both the
            ''' current and the original versions were set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored value.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _BudgetRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row typed as _BudgetRow.
            ''' </summary>
            Private eventRow As _BudgetRow
            
            ''' <summary>
            ''' Action reported for the budget row.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Builds the event arguments for a _BudgetRow. The row may be in any state, and the
            ''' action is what tells handlers which one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _BudgetRow, ByVal action As DataRowAction)
                ' Base EventArgs constructor.
                MyBase.New
                ' Stores the budget row reference.
                Me.eventRow = row
                ' Stores the action.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Typed _BudgetRow for handlers. When Action is Delete, current column values cannot
            ''' be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _BudgetRow
                Get
                    ' Returns the stored reference.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Change type. Rollback (4) means pending edits were discarded and the original values
            ''' restored.
            ''' </summary>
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
        Public Class aaDORDAVIOAuditLogRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row typed as aaDORDAVIOAuditLogRow. It is set by the constructor only.
            ''' </summary>
            Private eventRow As aaDORDAVIOAuditLogRow
            
            ''' <summary>
            ''' Action paired with the audit-log row.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Captures the audit-log row and its action without checking either.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOAuditLogRow, ByVal action As DataRowAction)
                ' Base construction from EventArgs.
                MyBase.New
                ' Holds the row by reference.
                Me.eventRow = row
                ' Holds the action value.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the aaDORDAVIOAuditLogRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOAuditLogRow
                Get
                    ' Field read, with no side effects.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Action for this audit-log row event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the action stored at construction.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class FoDORDAVIOQuotationTrnRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row typed as FoDORDAVIOQuotationTrnRow.
            ''' </summary>
            Private eventRow As FoDORDAVIOQuotationTrnRow
            
            ''' <summary>
            ''' Action that applies to that row.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Stores a FoDORDAVIOQuotationTrnRow and its action. The argument order is row first,
            ''' then action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As FoDORDAVIOQuotationTrnRow, ByVal action As DataRowAction)
                ' EventArgs base constructor call.
                MyBase.New
                ' Saves the row reference.
                Me.eventRow = row
                ' Saves the action.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the typed FoDORDAVIOQuotationTrnRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As FoDORDAVIOQuotationTrnRow
                Get
                    ' Direct return of the field.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Change type for the FoDORDAVIOQuotationTrnRow.
            ''' </summary>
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
        Public Class aaDORDAVIOMngCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row typed as aaDORDAVIOMngCalsavoRow.
            ''' </summary>
            Private eventRow As aaDORDAVIOMngCalsavoRow
            
            ''' <summary>
            ''' Action for that row.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Builds the arguments from an aaDORDAVIOMngCalsavoRow and an action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOMngCalsavoRow, ByVal action As DataRowAction)
                ' Base EventArgs construction.
                MyBase.New
                ' Keeps the row.
                Me.eventRow = row
                ' Keeps the action.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Typed access to the aaDORDAVIOMngCalsavoRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOMngCalsavoRow
                Get
                    ' Returns the stored row.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Action for the aaDORDAVIOMngCalsavoRow event.
            ''' </summary>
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
        Public Class aaDORDAVIOGeneralStaticCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row typed as aaDORDAVIOGeneralStaticCalsavoRow.
            ''' </summary>
            Private eventRow As aaDORDAVIOGeneralStaticCalsavoRow
            
            ''' <summary>
            ''' Action paired with it.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Captures an aaDORDAVIOGeneralStaticCalsavoRow with its action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOGeneralStaticCalsavoRow, ByVal action As DataRowAction)
                ' Base EventArgs construction.
                MyBase.New
                ' Stores the row reference.
                Me.eventRow = row
                ' Stores the action.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the aaDORDAVIOGeneralStaticCalsavoRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOGeneralStaticCalsavoRow
                Get
                    ' Field read only.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Action for this row. Nothing (0) means no change is being reported.
            ''' </summary>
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
        Public Class aaDORDAVIOGeneralStaticHstRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row typed as aaDORDAVIOGeneralStaticHstRow.
            ''' </summary>
            Private eventRow As aaDORDAVIOGeneralStaticHstRow
            
            ''' <summary>
            ''' Action paired with that row.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Pairs an aaDORDAVIOGeneralStaticHstRow with its action. Both are stored without
            ''' checks.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOGeneralStaticHstRow, ByVal action As DataRowAction)
                ' Base construction.
                MyBase.New
                ' Saves the row.
                Me.eventRow = row
                ' Saves the action.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Typed access to the aaDORDAVIOGeneralStaticHstRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOGeneralStaticHstRow
                Get
                    ' Returns the stored row.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Action for the aaDORDAVIOGeneralStaticHstRow event.
            ''' </summary>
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
        Public Class aaDORDAVIOEnquiryCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row typed as aaDORDAVIOEnquiryCalsavoRow.
            ''' </summary>
            Private eventRow As aaDORDAVIOEnquiryCalsavoRow
            
            ''' <summary>
            ''' Matching action value.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Stores an aaDORDAVIOEnquiryCalsavoRow and its action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOEnquiryCalsavoRow, ByVal action As DataRowAction)
                ' EventArgs base constructor.
                MyBase.New
                ' Keeps the row reference.
                Me.eventRow = row
                ' Keeps the action.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the aaDORDAVIOEnquiryCalsavoRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOEnquiryCalsavoRow
                Get
                    ' Field read.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Action reported for the aaDORDAVIOEnquiryCalsavoRow.
            ''' </summary>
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
        Public Class aaDORDAVIOEventLogRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row typed as aaDORDAVIOEventLogRow.
            ''' </summary>
            Private eventRow As aaDORDAVIOEventLogRow
            
            ''' <summary>
            ''' Action for that row.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Builds the arguments for an aaDORDAVIOEventLogRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOEventLogRow, ByVal action As DataRowAction)
                ' Base construction.
                MyBase.New
                ' Stores the row.
                Me.eventRow = row
                ' Stores the action.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the aaDORDAVIOEventLogRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOEventLogRow
                Get
                    ' Direct field return.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Action for the aaDORDAVIOEventLogRow event.
            ''' </summary>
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
        Public Class aaDORDAVIOFileUploadOptionCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row typed as aaDORDAVIOFileUploadOptionCalsavoRow.
            ''' </summary>
            Private eventRow As aaDORDAVIOFileUploadOptionCalsavoRow
            
            ''' <summary>
            ''' Action paired with it.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Captures an aaDORDAVIOFileUploadOptionCalsavoRow and its action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOFileUploadOptionCalsavoRow, ByVal action As DataRowAction)
                ' EventArgs base constructor.
                MyBase.New
                ' Saves the row reference.
                Me.eventRow = row
                ' Saves the action.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the aaDORDAVIOFileUploadOptionCalsavoRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOFileUploadOptionCalsavoRow
                Get
                    ' Field read.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Action for the aaDORDAVIOFileUploadOptionCalsavoRow event.
            ''' </summary>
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
        Public Class aaDORDAVIOFileUploadHstRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row typed as aaDORDAVIOFileUploadHstRow.
            ''' </summary>
            Private eventRow As aaDORDAVIOFileUploadHstRow
            
            ''' <summary>
            ''' Action for that row.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Stores an aaDORDAVIOFileUploadHstRow and its action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOFileUploadHstRow, ByVal action As DataRowAction)
                ' Base construction.
                MyBase.New
                ' Keeps the row.
                Me.eventRow = row
                ' Keeps the action.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the aaDORDAVIOFileUploadHstRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOFileUploadHstRow
                Get
                    ' Returns the stored reference.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Action for the aaDORDAVIOFileUploadHstRow event.
            ''' </summary>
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
        Public Class _EmailNotificationRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row typed as _EmailNotificationRow.
            ''' </summary>
            Private eventRow As _EmailNotificationRow
            
            ''' <summary>
            ''' Action paired with the notification row.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Builds the arguments for an _EmailNotificationRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _EmailNotificationRow, ByVal action As DataRowAction)
                ' EventArgs base constructor.
                MyBase.New
                ' Stores the row reference.
                Me.eventRow = row
                ' Stores the action.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the _EmailNotificationRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _EmailNotificationRow
                Get
                    ' Field read.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Action for the _EmailNotificationRow event.
            ''' </summary>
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
        Public Class aaDORDAVIOMngExtMapCashCPPdfRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row typed as aaDORDAVIOMngExtMapCashCPPdfRow.
            ''' </summary>
            Private eventRow As aaDORDAVIOMngExtMapCashCPPdfRow
            
            ''' <summary>
            ''' Action for that row.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Captures an aaDORDAVIOMngExtMapCashCPPdfRow and its action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOMngExtMapCashCPPdfRow, ByVal action As DataRowAction)
                ' Base construction.
                MyBase.New
                ' Saves the row.
                Me.eventRow = row
                ' Saves the action.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the aaDORDAVIOMngExtMapCashCPPdfRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOMngExtMapCashCPPdfRow
                Get
                    ' Direct field return.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Action for the aaDORDAVIOMngExtMapCashCPPdfRow event.
            ''' </summary>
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
        Public Class _EmailNotificationAttachmentsRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row typed as _EmailNotificationAttachmentsRow.
            ''' </summary>
            Private eventRow As _EmailNotificationAttachmentsRow
            
            ''' <summary>
            ''' Action paired with the attachment row.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Stores an _EmailNotificationAttachmentsRow and its action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _EmailNotificationAttachmentsRow, ByVal action As DataRowAction)
                ' EventArgs base constructor.
                MyBase.New
                ' Keeps the row reference.
                Me.eventRow = row
                ' Keeps the action.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the _EmailNotificationAttachmentsRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _EmailNotificationAttachmentsRow
                Get
                    ' Field read.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Action for the _EmailNotificationAttachmentsRow event.
            ''' </summary>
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
        Public Class pConvertNoToLetterRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row typed as pConvertNoToLetterRow.
            ''' </summary>
            Private eventRow As pConvertNoToLetterRow
            
            ''' <summary>
            ''' Action for that row.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Builds the arguments for a pConvertNoToLetterRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pConvertNoToLetterRow, ByVal action As DataRowAction)
                ' Base construction.
                MyBase.New
                ' Stores the row.
                Me.eventRow = row
                ' Stores the action.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the pConvertNoToLetterRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pConvertNoToLetterRow
                Get
                    ' Returns the stored reference.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Action for the pConvertNoToLetterRow event.
            ''' </summary>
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
        Public Class _EmailSettingRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row typed as _EmailSettingRow.
            ''' </summary>
            Private eventRow As _EmailSettingRow
            
            ''' <summary>
            ''' Action paired with the settings row.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Captures an _EmailSettingRow and its action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _EmailSettingRow, ByVal action As DataRowAction)
                ' EventArgs base constructor.
                MyBase.New
                ' Saves the row reference.
                Me.eventRow = row
                ' Saves the action.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the _EmailSettingRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _EmailSettingRow
                Get
                    ' Field read.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Action for the _EmailSettingRow event.
            ''' </summary>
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
        Public Class aaDORDAVIORepWizCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row typed as aaDORDAVIORepWizCalsavoRow.
            ''' </summary>
            Private eventRow As aaDORDAVIORepWizCalsavoRow
            
            ''' <summary>
            ''' Action for that row.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Stores an aaDORDAVIORepWizCalsavoRow and its action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIORepWizCalsavoRow, ByVal action As DataRowAction)
                ' Base construction.
                MyBase.New
                ' Keeps the row.
                Me.eventRow = row
                ' Keeps the action.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the aaDORDAVIORepWizCalsavoRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIORepWizCalsavoRow
                Get
                    ' Direct field return.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Action for the aaDORDAVIORepWizCalsavoRow event.
            ''' </summary>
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
        Partial Public Class aaDORDAVIOBlockedBackDatedLogRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row typed as aaDORDAVIOBlockedBackDatedLogRow. This class is declared Partial, so
            ''' other partial parts of it can also read this private field.
            ''' </summary>
            Private eventRow As aaDORDAVIOBlockedBackDatedLogRow
            
            ''' <summary>
            ''' Action paired with the aaDORDAVIOBlockedBackDatedLogRow. It is a private field,
            ''' reachable only from within this class and its partial parts.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Captures an aaDORDAVIOBlockedBackDatedLogRow and its action. Like the other
            ''' constructors here, it accepts Nothing and any DataRowAction value without checking.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOBlockedBackDatedLogRow, ByVal action As DataRowAction)
                ' Runs the EventArgs base constructor before the fields are filled.
                MyBase.New
                ' Stores the row reference.
                Me.eventRow = row
                ' Stores the action.
                Me.eventAction = action
            End Sub
            
        End Class
        
    End Class
    
End Namespace
