Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class LorvoVexFeeAccrualTypeCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' When Action is Delete and the row has already been removed from its table, reading
            ''' its current column values throws. Read them through DataRowVersion.Original instead.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As LorvoVexFeeAccrualTypeCalsavoRow
                Get
                    ' Hands back the reference held by this event data. No copy is made, and the
                    ' row's state is not checked on the way out.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Branch on this value in handlers. DataRowAction.Nothing means the row did not
            ''' change.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    ' Returns the action fixed when the event data was built. It is not recomputed
                    ' from the row, so it still reports the value passed in even after the row is
                    ' edited.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for changes to aaDORDAVIOFinGrouping3Calsavo rows. The table generator writes this
        ''' class, so hand edits here are lost when the typed data set is regenerated. Put added
        ''' behaviour in another file.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOFinGrouping3CalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Typed row the event is about. As a reference-type field it holds Nothing until the
            ''' constructor assigns it.
            ''' </summary>
            Private eventRow As aaDORDAVIOFinGrouping3CalsavoRow
            
            ''' <summary>
            ''' An enum field, so before assignment it holds the enum's zero member,
            ''' DataRowAction.Nothing.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Neither argument is checked. A Nothing row is stored as given and later comes back
            ''' from Row as Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOFinGrouping3CalsavoRow, ByVal action As DataRowAction)
                ' EventArgs keeps no data of its own, so this base call adds no state. Everything
                ' a handler reads comes from the two private fields.
                MyBase.New()
                ' Copies the reference only. The event data and the table both point at one row
                ' object afterwards.
                Me.eventRow = row
                ' DataRowAction members are distinct bit values, for example Delete is 1 and
                ' Change is 2. The value arrives and is stored unchanged, so a handler's equality
                ' test matches only the exact member passed here.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the same row object the event was raised for. Edits made through it act on
            ''' that row in its table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As aaDORDAVIOFinGrouping3CalsavoRow
                Get
                    ' Each read returns the same object, so comparing e.Row with Is against a row
                    ' the handler already holds tells whether they are the same row.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' The debugger steps over these attributed members without stopping. To inspect the
            ''' values, set a breakpoint in the handler.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    ' Only the value given to the constructor comes back here. No other member of
                    ' this class writes eventAction.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for BoAAAGLAssetFinGrpCalsavo rows. Row and Action have no setters, so every
        ''' handler of one event sees the same pair.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoAAAGLAssetFinGrpCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holds a reference only. This class does not release or detach the row, and the row's
            ''' lifetime is governed by whatever else refers to it.
            ''' </summary>
            Private eventRow As BoAAAGLAssetFinGrpCalsavoRow
            
            ''' <summary>
            ''' Until assignment this reads as DataRowAction.Nothing, because 0 is that member's
            ''' value.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Keeps the pair exactly as passed in. Nothing here checks that the action fits the
            ''' row's current state.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoAAAGLAssetFinGrpCalsavoRow, ByVal action As DataRowAction)
                MyBase.New()
                ' The parameter type limits what can be stored to a BoAAAGLAssetFinGrpCalsavoRow,
                ' a class derived from it, or Nothing.
                Me.eventRow = row
                ' Option Strict Off lets an Integer argument convert to DataRowAction implicitly.
                ' A caller passing 3 would have it stored, even though no single member equals 3.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Typed accessor. Handlers get BoAAAGLAssetFinGrpCalsavoRow directly and need no cast
            ''' from DataRow to reach its typed members.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As BoAAAGLAssetFinGrpCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' A Select Case on this value that lists only some members falls through to Case Else
            ''' for the rest, such as Rollback (4) or Commit (8).
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for aaDORDAVIOSettlementCodeCalsavo rows. It is immutable after construction like the
        ''' other event classes in this data set.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOSettlementCodeCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Stores whatever row the constructor received. The field is Private, so the only way
            ''' out is the Row property.
            ''' </summary>
            Private eventRow As aaDORDAVIOSettlementCodeCalsavoRow
            
            ''' <summary>
            ''' Written once, in the constructor. No member shown here changes it later.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Stores the row reference, not a copy. Later edits to the row show through Row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOSettlementCodeCalsavoRow, ByVal action As DataRowAction)
                ' The base constructor runs first. It touches neither field, so the order of the
                ' two assignments that follow does not matter.
                MyBase.New()
                Me.eventRow = row
                ' DataRowAction is a value type, so this is a true copy of the number. Changing
                ' the caller's variable afterwards does not affect the stored action.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Typed to aaDORDAVIOSettlementCodeCalsavoRow, so code using this event data reads the
            ''' row's typed members without conversion.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As aaDORDAVIOSettlementCodeCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' A handler that must treat an added row and a changed row alike compares against both
            ''' members. For example, Action = Add Or Action = Change is True for 16 and for 2.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for rows of the sp_GetGLItemCode result table.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_GetGLItemCodeRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Declared with the row's specific type, not DataRow. That keeps Row strongly typed
            ''' for handlers.
            ''' </summary>
            Private eventRow As sp_GetGLItemCodeRow
            
            ''' <summary>
            ''' Holds the enum value as passed. Its default before construction completes is
            ''' DataRowAction.Nothing (0).
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' A Nothing row is accepted and stored. Handlers that dereference Row must allow for
            ''' it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_GetGLItemCodeRow, ByVal action As DataRowAction)
                ' Nothing happens in EventArgs construction that could fail for these arguments,
                ' so constructing this object does not throw for any row or action value.
                MyBase.New()
                ' The getter returns exactly this assignment. A handler reading e.Row twice gets
                ' the same object both times.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the row reference unchanged. A Nothing passed to the constructor comes back
            ''' as Nothing here, so guard with IsNot Nothing before reading columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As sp_GetGLItemCodeRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Exposes the stored action without transformation. With Delete passed in, this
            ''' returns DataRowAction.Delete, numeric value 1.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for spCreateFeeAccrualJournalPMEOM rows.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spCreateFeeAccrualJournalPMEOMRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Reference to a spCreateFeeAccrualJournalPMEOMRow. No cast is needed when handlers
            ''' read it back.
            ''' </summary>
            Private eventRow As spCreateFeeAccrualJournalPMEOMRow
            
            ''' <summary>
            ''' Value-type field. It is copied in and copied out, so no handler can alter another
            ''' handler's view of it.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' The action is any DataRowAction value. Commit and Rollback report accepted and
            ''' rejected changes, not edits to column values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spCreateFeeAccrualJournalPMEOMRow, ByVal action As DataRowAction)
                ' Calls the EventArgs constructor. EventArgs exposes no settable state, so this
                ' call does not change what the event data exposes.
                MyBase.New()
                ' Assigning before or after eventAction gives the same result, because neither
                ' assignment reads the other field.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Handlers reach the spCreateFeeAccrualJournalPMEOMRow through this property only. The
            ''' backing field is Private.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As spCreateFeeAccrualJournalPMEOMRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Rollback and Commit are numbered 4 and 8. A check such as Action =
            ''' DataRowAction.Commit is True only when 8 was passed to the constructor.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for spCreateFeeAccrualPMEOMPmtJournal rows.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spCreateFeeAccrualPMEOMPmtJournalRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Declared Private and assigned only in the constructor. Outside code cannot swap the
            ''' row after creation.
            ''' </summary>
            Private eventRow As spCreateFeeAccrualPMEOMPmtJournalRow
            
            ''' <summary>
            ''' Defaults to 0 (DataRowAction.Nothing) until the constructor sets it.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Both fields are written only here, so the pair cannot change once the event data
            ''' exists.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spCreateFeeAccrualPMEOMPmtJournalRow, ByVal action As DataRowAction)
                ' Base construction comes first, as Visual Basic requires for an explicit
                ' MyBase.New call in a constructor.
                MyBase.New()
                ' Keeps the caller's reference as is. Column values read later through Row are
                ' those current at read time, not at construction.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Typed return lets callers use spCreateFeeAccrualPMEOMPmtJournalRow members directly.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As spCreateFeeAccrualPMEOMPmtJournalRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Read-only with no backing setter. The value seen by every reader is the one chosen
            ''' at construction.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate rows.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' The field type is the typed row class, so an untyped DataRow from another table
            ''' cannot be stored here.
            ''' </summary>
            Private eventRow As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow
            
            ''' <summary>
            ''' Action stored alongside the row. The two are not cross-checked anywhere in this
            ''' class.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' The row is kept by reference. If a handler deletes it, other handlers of the same
            ''' event see the deleted row through Row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow, ByVal action As DataRowAction)
                ' EventArgs adds no data, so after this call the object is still empty until the
                ' two assignments below.
                MyBase.New()
                Me.eventRow = row
                ' Stores the action as a plain number. For example, ChangeOriginal is 32 and
                ' ChangeCurrentAndOriginal is 64, and each stays distinct from Change (2).
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the stored pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow reference.
            ''' Repeated reads do not create new objects.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' A handler that must tell column edits apart from accept or reject operations
            ''' compares this value against Change and against Commit or Rollback separately.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for spGenAdHocMJ rows.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spGenAdHocMJRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Reference to the spGenAdHocMJRow passed in. The field stays Nothing only if Nothing
            ''' was passed.
            ''' </summary>
            Private eventRow As spGenAdHocMJRow
            
            ''' <summary>
            ''' DataRowAction field. Its zero default is the Nothing member, not a null reference.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Stores the pair unvalidated, like every constructor of these event classes.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spGenAdHocMJRow, ByVal action As DataRowAction)
                MyBase.New()
                ' Reference assignment. If a handler edits columns through Row, the change lands
                ' on the original row object.
                Me.eventRow = row
                ' Under Option Strict Off an Integer converts here implicitly. A value such as 5
                ' would be stored as the sum of Delete (1) and Rollback (4), which equals neither
                ' member.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Strongly typed accessor over eventRow. It returns spGenAdHocMJRow without any cast.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As spGenAdHocMJRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the stored enum member. Comparisons should use named members rather than raw
            ''' numbers, because the names tie the test to the intended case.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for aaDORDAVIOBankAccountCalsavoSql rows. It is a separate type from the
        ''' aaDORDAVIOBankAccountCalsavo event data, and handlers for one do not receive the other.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOBankAccountCalsavoSqlRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Typed to aaDORDAVIOBankAccountCalsavoSqlRow, which keeps this event data distinct by
            ''' type from the other bank account row events.
            ''' </summary>
            Private eventRow As aaDORDAVIOBankAccountCalsavoSqlRow
            
            ''' <summary>
            ''' Assigned once in the constructor and never rewritten in this class.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Row type and action are fixed here. A handler cannot replace the row it was given.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOBankAccountCalsavoSqlRow, ByVal action As DataRowAction)
                ' The base constructor is parameterless and holds no state, so this call cannot
                ' affect the stored pair.
                MyBase.New()
                ' Stores the reference as received. No conversion happens, because the parameter
                ' and field share one type.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the same aaDORDAVIOBankAccountCalsavoSqlRow object each time. Callers can
            ''' hold on to it past the handler's return.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As aaDORDAVIOBankAccountCalsavoSqlRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' With Add passed in, this returns DataRowAction.Add, numeric value 16.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for LorvoVexFeeAccrualCalsavo rows.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexFeeAccrualCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' The typed row for LorvoVexFeeAccrualCalsavo events. Nothing until the constructor
            ''' assigns it.
            ''' </summary>
            Private eventRow As LorvoVexFeeAccrualCalsavoRow
            
            ''' <summary>
            ''' Before the constructor body runs, this reads as DataRowAction.Nothing (0).
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' A Nothing row is stored as given. Row returns Nothing in that case.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexFeeAccrualCalsavoRow, ByVal action As DataRowAction)
                ' EventArgs construction adds nothing, so this object's observable state is
                ' exactly the two fields below.
                MyBase.New()
                ' Reference copy only. Two event data objects built from the same row share that
                ' row.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Handlers get LorvoVexFeeAccrualCalsavoRow directly. No DirectCast or CType is needed
            ''' to use its typed members.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As LorvoVexFeeAccrualCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' The value here is whatever the constructor was given, and nothing in this class
            ''' changes it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for LorvoVexFeeAccrualTempTrn rows.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexFeeAccrualTempTrnRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holds the LorvoVexFeeAccrualTempTrnRow reference. Assigned in the constructor and
            ''' read only by Row.
            ''' </summary>
            Private eventRow As LorvoVexFeeAccrualTempTrnRow
            
            ''' <summary>
            ''' Enum field defaulting to its zero member, Nothing, until set.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Keeps the row reference and action exactly as passed in.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexFeeAccrualTempTrnRow, ByVal action As DataRowAction)
                MyBase.New()
                ' Neither the reference nor the row's data is copied. The field and the caller's
                ' variable point at one object.
                Me.eventRow = row
                ' Assigned after the row. The order is free, because the two assignments are
                ' independent.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Typed accessor returning LorvoVexFeeAccrualTempTrnRow as stored. A Nothing given at
            ''' construction is returned as Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As LorvoVexFeeAccrualTempTrnRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the action as a DataRowAction. For example, passing Change yields 2 here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for LorvoVexFeeAccrualTrnHst rows.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexFeeAccrualTrnHstRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Reference to the LorvoVexFeeAccrualTrnHstRow in question. This class holds no other
            ''' data about the row.
            ''' </summary>
            Private eventRow As LorvoVexFeeAccrualTrnHstRow
            
            ''' <summary>
            ''' Fixed once set. It describes the action named by whoever constructed this object,
            ''' not the row's present state.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' The action reported here does not re-read the row's state. If the row changes later,
            ''' Action and the row's RowState can disagree.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexFeeAccrualTrnHstRow, ByVal action As DataRowAction)
                ' The base EventArgs call adds no fields. The state of this event data is just the
                ' row and action set below.
                MyBase.New()
                ' Keeps the reference. Column values read through Row reflect the row's state at
                ' read time.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns LorvoVexFeeAccrualTrnHstRow without conversion. Each read yields the same
            ''' instance.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As LorvoVexFeeAccrualTrnHstRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the stored action. A test for Delete (1) is False when Change (2) was
            ''' passed, even if the row was deleted afterwards.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for spWrapAccountForceSelling rows.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spWrapAccountForceSellingRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Typed row reference for spWrapAccountForceSelling events, held without copying.
            ''' </summary>
            Private eventRow As spWrapAccountForceSellingRow
            
            ''' <summary>
            ''' Holds a DataRowAction. The zero default, Nothing, applies only before the
            ''' constructor assigns it.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Stores the pair unvalidated. The values cannot change after construction.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spWrapAccountForceSellingRow, ByVal action As DataRowAction)
                MyBase.New()
                ' Reference assignment. A Nothing row is stored without complaint, and handlers
                ' meet it through Row.
                Me.eventRow = row
                ' Stored as given. Under Option Strict Off an out-of-range number passes through
                ' here unchanged.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns spWrapAccountForceSellingRow so handlers can read its typed members
            ''' directly.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As spWrapAccountForceSellingRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers branching on this value should list each member they care about, since
            ''' unlisted ones fall through silently.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for spCreateWrapFeeAccrualJournal rows.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spCreateWrapFeeAccrualJournalRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holds a spCreateWrapFeeAccrualJournalRow reference. Only the constructor writes it.
            ''' </summary>
            Private eventRow As spCreateWrapFeeAccrualJournalRow
            
            ''' <summary>
            ''' Zero-initialised to DataRowAction.Nothing, then set once in the constructor.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' The row is kept by reference, not copied.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spCreateWrapFeeAccrualJournalRow, ByVal action As DataRowAction)
                ' EventArgs has no constructor arguments or stored data. This call only satisfies
                ' base construction.
                MyBase.New()
                Me.eventRow = row
                ' A value copy. Later changes to the caller's action variable do not reach this
                ' field.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the stored row with its specific type. Repeated calls give the same
            ''' reference.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As spCreateWrapFeeAccrualJournalRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Exposes the action unchanged. Passing Rollback returns 4 here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for LorvoVexWrapFeeAccrualTmpPmt rows.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexWrapFeeAccrualTmpPmtRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Typed reference to a LorvoVexWrapFeeAccrualTmpPmtRow, shared with the caller rather
            ''' than copied.
            ''' </summary>
            Private eventRow As LorvoVexWrapFeeAccrualTmpPmtRow
            
            ''' <summary>
            ''' Set only in the constructor. Its default before that is DataRowAction.Nothing.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' A Nothing row is accepted and later returned by Row as Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexWrapFeeAccrualTmpPmtRow, ByVal action As DataRowAction)
                MyBase.New()
                ' No type check beyond the parameter's declared type. Nothing or any
                ' LorvoVexWrapFeeAccrualTmpPmtRow is accepted.
                Me.eventRow = row
                ' Takes the action as passed. A combined value like Delete Or Change (3) is kept
                ' as 3.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Strongly typed read of eventRow. No cast from DataRow is needed by callers.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As LorvoVexWrapFeeAccrualTmpPmtRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' The single source for the action in this class. No other member reads or writes
            ''' eventAction.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for LorvoVexFeeAccrualEOMTmpPmt rows.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexFeeAccrualEOMTmpPmtRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row reference for LorvoVexFeeAccrualEOMTmpPmt events. Private, so it is reachable
            ''' only through Row.
            ''' </summary>
            Private eventRow As LorvoVexFeeAccrualEOMTmpPmtRow
            
            ''' <summary>
            ''' Enum value stored next to the row. Its default is the zero member, Nothing.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Keeps the pair exactly as passed in. Nothing checks the action against the row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexFeeAccrualEOMTmpPmtRow, ByVal action As DataRowAction)
                MyBase.New()
                ' Shares the caller's row object. Edits through either reference show through
                ' both.
                Me.eventRow = row
                ' A plain value copy of the enum. The stored number equals the argument exactly.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns LorvoVexFeeAccrualEOMTmpPmtRow as stored, including Nothing if that was
            ''' given.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As LorvoVexFeeAccrualEOMTmpPmtRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the fixed action. Passing Commit gives back 8, which equals
            ''' DataRowAction.Commit.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for spCreateWrapFeePmtJournal rows.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spCreateWrapFeePmtJournalRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holds the typed spCreateWrapFeePmtJournalRow reference, with no copy of its column
            ''' data.
            ''' </summary>
            Private eventRow As spCreateWrapFeePmtJournalRow
            
            ''' <summary>
            ''' Defaults to DataRowAction.Nothing (0) until the constructor runs.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Both fields are set only here, so handlers see one fixed row and action.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spCreateWrapFeePmtJournalRow, ByVal action As DataRowAction)
                MyBase.New()
                ' Assigned from the parameter with no conversion, since both share one declared
                ' type.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Typed accessor. Handlers read spCreateWrapFeePmtJournalRow members directly.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As spCreateWrapFeePmtJournalRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the stored value. Handlers that compare it with = match only the exact
            ''' member passed in.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate rows.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Reference to the typed row for pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate
            ''' events.
            ''' </summary>
            Private eventRow As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow
            
            ''' <summary>
            ''' Enum field assigned once. Its zero default, Nothing, shows only before construction
            ''' finishes.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' The row is stored by reference. Later edits to it show through Row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow, ByVal action As DataRowAction)
                ' Base EventArgs construction. It adds no state and takes no arguments.
                MyBase.New()
                Me.eventRow = row
                ' Under Option Strict Off an Integer argument narrows to DataRowAction here
                ' without an explicit cast.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the row reference as stored, with its typed class, so handlers need no
            ''' conversion.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Exposes the stored action. With ChangeOriginal passed, this returns 32.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for spAutoWrapFeeSetOff rows.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spAutoWrapFeeSetOffRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holds the spAutoWrapFeeSetOffRow reference given to the constructor.
            ''' </summary>
            Private eventRow As spAutoWrapFeeSetOffRow
            
            ''' <summary>
            ''' DataRowAction field, zero (Nothing) by default and set once below.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Stores the pair unvalidated. A Nothing row stays Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spAutoWrapFeeSetOffRow, ByVal action As DataRowAction)
                MyBase.New()
                ' Reference copy of the typed row. No column values are captured at this moment.
                Me.eventRow = row
                ' The enum is copied by value. For example, Add is stored as 16.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the same spAutoWrapFeeSetOffRow instance on every read.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As spAutoWrapFeeSetOffRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the action without recomputing it from the row's current state.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for LorvoVexWrapFeeAccrualHst rows.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexWrapFeeAccrualHstRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Typed row reference for LorvoVexWrapFeeAccrualHst events. Only the constructor
            ''' assigns it.
            ''' </summary>
            Private eventRow As LorvoVexWrapFeeAccrualHstRow
            
            ''' <summary>
            ''' Holds the DataRowAction value. Before assignment it is Nothing (0).
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Keeps the row reference and action exactly as passed in.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexWrapFeeAccrualHstRow, ByVal action As DataRowAction)
                MyBase.New()
                ' Stores the caller's reference. A Nothing argument leaves the field Nothing.
                Me.eventRow = row
                ' Keeps the exact number given. No mapping or range check is applied.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Typed accessor returning LorvoVexWrapFeeAccrualHstRow, so handlers skip any cast.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As LorvoVexWrapFeeAccrualHstRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Read-only access to the stored action, which no member of this class changes.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for pGetAutoWrapFeePaymentData rows.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pGetAutoWrapFeePaymentDataRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Reference to the pGetAutoWrapFeePaymentDataRow the event concerns, shared rather
            ''' than copied.
            ''' </summary>
            Private eventRow As pGetAutoWrapFeePaymentDataRow
            
            ''' <summary>
            ''' Defaults to DataRowAction.Nothing until set by the constructor.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Both values are fixed here. Row and Action expose them read-only.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pGetAutoWrapFeePaymentDataRow, ByVal action As DataRowAction)
                MyBase.New()
                ' Reference assignment. Columns read through Row later show their values at read
                ' time.
                Me.eventRow = row
                ' Value copy of the enum argument. For example, Delete is stored as 1.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the typed row. Repeated reads return the same object.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As pGetAutoWrapFeePaymentDataRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers compare this against named DataRowAction members to pick their branch.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for spCreateBankInterestMonthEnd rows.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spCreateBankInterestMonthEndRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Typed reference to the spCreateBankInterestMonthEndRow passed to the constructor.
            ''' </summary>
            Private eventRow As spCreateBankInterestMonthEndRow
            
            ''' <summary>
            ''' Enum field set once. Its default before that is the zero member, Nothing.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Stores the pair unvalidated. The row is kept by reference, so its later edits show
            ''' through Row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spCreateBankInterestMonthEndRow, ByVal action As DataRowAction)
                ' EventArgs holds no data, so after this call the only state is the two fields
                ' assigned next.
                MyBase.New()
                Me.eventRow = row
                ' Stores the action exactly as passed. Under Option Strict Off this includes
                ' integers that match no single member.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns spCreateBankInterestMonthEndRow with no cast needed by callers.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As spCreateBankInterestMonthEndRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the stored action. For example, Change comes back as 2.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Partial Public Class aaDORDAVIOBankAccountCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Typed row reference for aaDORDAVIOBankAccountCalsavo events. As a reference-type
            ''' field it starts as Nothing.
            ''' </summary>
            Private eventRow As aaDORDAVIOBankAccountCalsavoRow
            
            ''' <summary>
            ''' Enum field whose default, before any assignment, is DataRowAction.Nothing (0).
            ''' </summary>
            Private eventAction As DataRowAction
            
        End Class
        
    End Class
    
End Namespace
