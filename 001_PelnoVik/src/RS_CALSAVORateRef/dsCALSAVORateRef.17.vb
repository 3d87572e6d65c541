' Carries row-change notifications for the typed DataSet dsCALSAVORateRef. For a range of row
' types there is an EventArgs subclass that pairs one row with the DataRowAction describing what
' happened to it, plus delegate types whose second parameter is the matching argument class. A
' caller hands the row and action to the constructor, which stores them in two private fields, and
' handlers read them back through the read-only Row and Action properties. Nothing reassigns
' either field after construction, so every reader of one instance sees the same pair. The classes
' share no state, and the only required order is to construct first and read afterwards.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Data

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVORateRef
        Inherits DataSet
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        Partial Public Class LorvoVexInterestRateCalsavoRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger treat this constructor as non-user code, so
            ''' with Just My Code enabled a step goes over it rather than into it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexInterestRateCalsavoRow, ByVal action As DataRowAction)
                ' Runs the parameterless EventArgs constructor before the fields are set;
                ' EventArgs carries no data of its own, so the whole payload is the two values
                ' assigned next.
                MyBase.New
                ' The row is stored without a Nothing check, so a caller that passes Nothing gets
                ' Nothing back from Row, and handlers must cope with that case themselves.
                Me.eventRow = row
                ' The action is stored as given with no validation, so even an integer cast to
                ' DataRowAction that matches no named member is kept and later returned unchanged.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' The property has only a getter, so a handler cannot swap the row that the event
            ''' reports. The shown code does not restrict what the handler does with the row it
            ''' reads.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexInterestRateCalsavoRow
                Get
                    ' Returns whatever the constructor stored; nothing is looked up or recomputed
                    ' on each call, so repeated reads inside one handler return the same value.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' DataRowAction comes from System.Data and has the members Nothing, Delete, Change,
            ''' Rollback, Commit, Add, ChangeOriginal and ChangeCurrentAndOriginal; this property
            ''' reports whichever one the constructor received.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored enum value unchanged. For example, an instance built with
                    ' DataRowAction.Delete reports Delete here on every read, for as long as the
                    ' object exists.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class paaDORDAVIOFloatIndexRateCALSAVOSelectRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Private, and written only by the constructor below, so the row reported by this
            ''' event cannot drift away from the action stored beside it.
            ''' </summary>
            Private eventRow As paaDORDAVIOFloatIndexRateCALSAVOSelectRow
            
            ''' <summary>
            ''' Kept next to eventRow so one argument object tells a handler both which row is
            ''' involved and what happened to it.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' The only constructor takes both values positionally and has no overloads, so every
            ''' instance of this class starts with an explicit row and an explicit action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As paaDORDAVIOFloatIndexRateCALSAVOSelectRow, ByVal action As DataRowAction)
                ' Calls the EventArgs base constructor first; the two assignments that follow are
                ' the only state this class adds.
                MyBase.New
                ' No copy or check is made here; the value passed in is exactly what Row hands
                ' back later, Nothing included.
                Me.eventRow = row
                ' Accepted without a range check, so the caller decides which DataRowAction value
                ' handlers will see.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Read-only, typed as paaDORDAVIOFloatIndexRateCALSAVOSelectRow rather than a general
            ''' row type, so handlers can use its members without casting.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As paaDORDAVIOFloatIndexRateCALSAVOSelectRow
                Get
                    ' Plain field read with no side effects, so it may be called any number of
                    ' times and in any order relative to Action.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Tells handlers which kind of change the paaDORDAVIOFloatIndexRateCALSAVOSelectRow went
            ''' through.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the value fixed at construction; an instance built with
                    ' DataRowAction.Add reports Add here on every read.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexIndexTrnCalcIndexReturnRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Set once by the constructor and never reassigned in this class, so the row stays
            ''' fixed once the event object is built.
            ''' </summary>
            Private eventRow As pLorvoVexIndexTrnCalcIndexReturnRow
            
            ''' <summary>
            ''' Paired with eventRow; together they form the entire payload of this event argument.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Requires both the row and the action up front; no parameterless form exists, so no
            ''' instance can lack an assigned action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexIndexTrnCalcIndexReturnRow, ByVal action As DataRowAction)
                ' Chains to the EventArgs base constructor, which adds no data, before this class
                ' stores its own two values.
                MyBase.New
                ' Stores the argument directly, with no Nothing test, so Row later returns exactly
                ' what was supplied here.
                Me.eventRow = row
                ' Stores the action as given; neither this constructor nor the Action getter maps
                ' or restricts the value.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Typed as pLorvoVexIndexTrnCalcIndexReturnRow, so code reading the event gets that
            ''' row class directly without a cast.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexIndexTrnCalcIndexReturnRow
                Get
                    ' Returns the stored field with no computation, so the result cannot change
                    ' between reads of one event object.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers check this before acting on the pLorvoVexIndexTrnCalcIndexReturnRow, since
            ''' commits and rollbacks use this event type too.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the enum exactly as stored. For example, construction with
                    ' DataRowAction.Rollback makes this return Rollback on every call.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexSpecialIndexCalsavoRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Private and assigned only in the constructor, so outside code can reach the row only
            ''' through the read-only Row property.
            ''' </summary>
            Private eventRow As LorvoVexSpecialIndexCalsavoRow
            
            ''' <summary>
            ''' Holds the change kind for the stored row; because DataRowAction is an enum, the
            ''' value is held in the field itself.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Single constructor taking both values; every
            ''' LorvoVexSpecialIndexCalsavoRowChangeEvent therefore carries a row and an action from
            ''' the moment it is created.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexSpecialIndexCalsavoRow, ByVal action As DataRowAction)
                ' Base EventArgs construction comes first; it sets up no fields that this class
                ' relies on.
                MyBase.New
                ' The row is taken as passed, with no test for Nothing, so Row returns Nothing if
                ' Nothing was supplied.
                Me.eventRow = row
                ' Any value is accepted, since neither the constructor nor the getter checks the
                ' action against the named DataRowAction members.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexSpecialIndexCalsavoRow
                Get
                    ' Read-only access to the stored row; no setter exists, so the reported row is
                    ' fixed for the life of this object.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' The action decides what a handler may do with the LorvoVexSpecialIndexCalsavoRow; the same
            ''' event reports both edits and deletions.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored value unchanged. An instance built with
                    ' DataRowAction.Change reports Change here every time.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOIndexTypeCalsavoRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Written once in the constructor and otherwise only read, which keeps this argument
            ''' object unchanged after creation.
            ''' </summary>
            Private eventRow As aaDORDAVIOIndexTypeCalsavoRow
            
            ''' <summary>
            ''' Stores the change kind that accompanies eventRow; handlers read it through the
            ''' Action property.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Takes the row first and the action second; the same parameter order is used by every
            ''' argument class here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOIndexTypeCalsavoRow, ByVal action As DataRowAction)
                ' Invokes the EventArgs constructor, which holds no data, before assigning the two
                ' fields that make up the payload.
                MyBase.New
                ' No validation happens here, so a Nothing row is stored as Nothing and later
                ' returned as Nothing.
                Me.eventRow = row
                ' The enum value is stored as given, so out-of-range values pass straight through
                ' to handlers.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOIndexTypeCalsavoRow
                Get
                    ' Typed as aaDORDAVIOIndexTypeCalsavoRow, so handlers get that class directly;
                    ' the getter only returns the stored field.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored DataRowAction with no translation, so the value a handler
                    ' sees is exactly the one passed at construction.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexIndexTrnRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Private so that the row reported by this event can be changed only by constructing a
            ''' new argument object.
            ''' </summary>
            Private eventRow As LorvoVexIndexTrnRow
            
            ''' <summary>
            ''' The second half of the payload; the class holds nothing else besides these two
            ''' fields.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Both parameters are mandatory, so building this argument always means choosing an
            ''' action explicitly; there is no default such as Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexIndexTrnRow, ByVal action As DataRowAction)
                ' Runs the base EventArgs constructor first, so the stores below happen on a fully
                ' constructed base object.
                MyBase.New
                ' Stores the row reference directly; because Nothing is not rejected, handlers
                ' that dereference Row should expect that it could be Nothing.
                Me.eventRow = row
                ' Kept without checking, so the Action property can return any DataRowAction value
                ' the caller chose.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexIndexTrnRow
                Get
                    ' Returns the row passed in; the getter does not look up anything in the
                    ' DataSet or its tables.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers branch on this to tell added, changed and deleted LorvoVexIndexTrnRow
            ''' instances apart.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the value fixed at construction; for example, DataRowAction.Commit
                    ' supplied to the constructor comes back here as Commit.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexSpIndexIntRateTrnRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Set once during construction; no member of this class writes to it afterwards.
            ''' </summary>
            Private eventRow As LorvoVexSpIndexIntRateTrnRow
            
            ''' <summary>
            ''' Holds the DataRowAction that goes with eventRow, exposed read-only through Action.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' The only way to create this argument is with a row and an action together, which
            ''' keeps the two values consistent.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexSpIndexIntRateTrnRow, ByVal action As DataRowAction)
                ' Calls the EventArgs base constructor, which contributes no fields, before the
                ' two assignments below.
                MyBase.New
                ' Accepts Nothing without complaint, so Row returns whatever was given, Nothing
                ' included.
                Me.eventRow = row
                ' No range check is made, so values outside the named DataRowAction members are
                ' kept as they are.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexSpIndexIntRateTrnRow
                Get
                    ' Read-only and typed as LorvoVexSpIndexIntRateTrnRow; returning the stored
                    ' field has no side effects.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Reports the kind of change for the LorvoVexSpIndexIntRateTrnRow; one event type covers
            ''' every action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored action unchanged on every call, so two reads in one
                    ' handler always match.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOPriceCalsavoRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Private and assigned only by the constructor, so the reported row is fixed once the
            ''' argument exists.
            ''' </summary>
            Private eventRow As aaDORDAVIOPriceCalsavoRow
            
            ''' <summary>
            ''' Companion to eventRow; a handler needs both to know which row changed and how.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' One constructor with no optional parameters, so callers must supply both the row and
            ''' the action for each instance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOPriceCalsavoRow, ByVal action As DataRowAction)
                ' Base EventArgs construction happens first; EventArgs contributes no payload of
                ' its own.
                MyBase.New
                ' Stored without any Nothing check, leaving that case to whoever reads Row.
                Me.eventRow = row
                ' The action is kept as supplied, with no mapping or validation, and Action later
                ' returns it unchanged.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOPriceCalsavoRow
                Get
                    ' Gives handlers the aaDORDAVIOPriceCalsavoRow as its own type, with no cast
                    ' needed; the getter only returns the field.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers check this before using the aaDORDAVIOPriceCalsavoRow, since rollbacks and deletions
            ''' arrive through the same event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns exactly what the constructor stored. For example,
                    ' DataRowAction.Delete given at construction is reported here as Delete.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_ChangeStockCodeRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Set only by the constructor; the class offers no way to replace the row afterwards.
            ''' </summary>
            Private eventRow As sp_ChangeStockCodeRow
            
            ''' <summary>
            ''' Holds the change kind for eventRow; the enum value is stored in the field itself.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Requires a sp_ChangeStockCodeRow and a DataRowAction; this is the only way to build
            ''' the argument.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_ChangeStockCodeRow, ByVal action As DataRowAction)
                ' Chains to the EventArgs constructor before the two fields of this class are
                ' written.
                MyBase.New
                ' No check for Nothing is made, so Row can hand Nothing to handlers if that is
                ' what was passed.
                Me.eventRow = row
                ' Stored unvalidated, so any DataRowAction value, named or not, is what Action
                ' will later report.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_ChangeStockCodeRow
                Get
                    ' Returns the stored row with no lookup, so the result is the same on every
                    ' read.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the action fixed at construction, unchanged; with DataRowAction.Add
                    ' it returns Add.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOCurrencyPairCalsavoRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Private and written once, which keeps the row that this argument reports from
            ''' changing after creation.
            ''' </summary>
            Private eventRow As aaDORDAVIOCurrencyPairCalsavoRow
            
            ''' <summary>
            ''' Stores what happened to eventRow; only the read-only Action property exposes it.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Takes the row and the action in that order; both are required for every instance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOCurrencyPairCalsavoRow, ByVal action As DataRowAction)
                ' Runs the EventArgs base constructor, which holds no data, before the payload is
                ' stored.
                MyBase.New
                ' The row is stored as passed; Nothing is not rejected and would come back out of
                ' Row.
                Me.eventRow = row
                ' No validation is applied to the action, so handlers receive the caller's value
                ' exactly.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOCurrencyPairCalsavoRow
                Get
                    ' Typed as aaDORDAVIOCurrencyPairCalsavoRow; the getter only reads the field
                    ' and changes nothing.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored enum value unchanged. For example,
                    ' DataRowAction.ChangeOriginal passed in is reported here as ChangeOriginal.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOBenchmarkCalsavoRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Assigned only in the constructor, so the row tied to this argument cannot be
            ''' replaced later.
            ''' </summary>
            Private eventRow As aaDORDAVIOBenchmarkCalsavoRow
            
            ''' <summary>
            ''' Paired with eventRow to form the full payload; no other state exists in this class.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' A row and an action must both be supplied; no other constructor exists.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOBenchmarkCalsavoRow, ByVal action As DataRowAction)
                ' Calls the base EventArgs constructor first; it sets up nothing that the fields
                ' below depend on.
                MyBase.New
                ' Stores the row without a Nothing test, so Row mirrors exactly what was passed.
                Me.eventRow = row
                ' The action is kept as supplied, and Action returns it without translation.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOBenchmarkCalsavoRow
                Get
                    ' Returns the stored aaDORDAVIOBenchmarkCalsavoRow as is; calling it
                    ' repeatedly has no effect on the event.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Distinguishes additions, changes, deletions, commits and rollbacks of an
            ''' aaDORDAVIOBenchmarkCalsavoRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Reports the value fixed at construction; DataRowAction.Commit supplied there
                    ' is returned here as Commit.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIORateBenchmarkCalsavoRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Written once by the constructor and never reassigned by any member of this class.
            ''' </summary>
            Private eventRow As aaDORDAVIORateBenchmarkCalsavoRow
            
            ''' <summary>
            ''' Stores the action for eventRow; as an enum, its value sits directly in the field.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Both values are needed to build this argument, so no instance exists without an
            ''' action chosen by its creator.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIORateBenchmarkCalsavoRow, ByVal action As DataRowAction)
                ' Runs the EventArgs constructor before storing the two values that make up this
                ' event's data.
                MyBase.New
                ' Nothing is accepted here without complaint and would be returned unchanged by
                ' Row.
                Me.eventRow = row
                ' No range check on the action; out-of-range enum values pass through to handlers.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIORateBenchmarkCalsavoRow
                Get
                    ' Read-only access typed as aaDORDAVIORateBenchmarkCalsavoRow; the getter just
                    ' returns the field.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers branch on this value for the aaDORDAVIORateBenchmarkCalsavoRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored value unchanged, so every read during one notification
                    ' agrees with the others.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaBNDInflationIndexRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Private and set only by the constructor, so the aaBNDInflationIndexRow reported by
            ''' this event is fixed after creation.
            ''' </summary>
            Private eventRow As aaBNDInflationIndexRow
            
            ''' <summary>
            ''' Holds the change kind that goes with eventRow; no other field exists in this class.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Requires both a row and an action; there is no parameterless or single-argument
            ''' form.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaBNDInflationIndexRow, ByVal action As DataRowAction)
                ' Calls the EventArgs base constructor, which carries no data, before storing the
                ' payload.
                MyBase.New
                ' Stored without a Nothing check, so a Nothing row reaches handlers unchanged.
                Me.eventRow = row
                ' Kept exactly as given; neither member maps it to another DataRowAction value.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaBNDInflationIndexRow
                Get
                    ' Returns the stored row with no lookup or copy made by this getter.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the constructor's action unchanged; construction with
                    ' DataRowAction.Change yields Change here.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spGenIndexByIndexBasketDefRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Written once, in the constructor, so the row this argument carries never changes
            ''' afterwards.
            ''' </summary>
            Private eventRow As spGenIndexByIndexBasketDefRow
            
            ''' <summary>
            ''' Companion field to eventRow, exposed only through the read-only Action property.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Single constructor; the spGenIndexByIndexBasketDefRow and the action must both be
            ''' passed at creation.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spGenIndexByIndexBasketDefRow, ByVal action As DataRowAction)
                ' Runs base EventArgs construction before the two fields of this class are
                ' assigned.
                MyBase.New
                ' The row is not checked for Nothing, so Row returns whatever value arrives here.
                Me.eventRow = row
                ' The action is stored without validation and returned as is by Action.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spGenIndexByIndexBasketDefRow
                Get
                    ' Returns the stored field directly, so the value is identical across reads.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the enum stored at construction; DataRowAction.Rollback passed in
                    ' comes back as Rollback.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexIndexTrnGetLastUploadDateRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Private and assigned only by the constructor, which keeps the row that this event
            ''' reports fixed.
            ''' </summary>
            Private eventRow As pLorvoVexIndexTrnGetLastUploadDateRow
            
            ''' <summary>
            ''' Holds the DataRowAction that belongs with eventRow; Action is its only reader.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Both arguments are required; every pLorvoVexIndexTrnGetLastUploadDateRowChangeEvent
            ''' is created holding a row and an action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexIndexTrnGetLastUploadDateRow, ByVal action As DataRowAction)
                ' Calls the EventArgs constructor first; EventArgs adds no data for this class to
                ' depend on.
                MyBase.New
                ' Stores the argument with no Nothing test, so Row may return Nothing if the
                ' caller supplied it.
                Me.eventRow = row
                ' No check on the action value, so handlers see exactly what the creator passed.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexIndexTrnGetLastUploadDateRow
                Get
                    ' Plain read of the stored row; it has no side effects and may be called any
                    ' number of times.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored action unchanged, for example Add when DataRowAction.Add
                    ' was given to the constructor.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spGetPivotBenchmarkDataRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Set once by the constructor and otherwise only read through Row.
            ''' </summary>
            Private eventRow As spGetPivotBenchmarkDataRow
            
            ''' <summary>
            ''' The change kind for eventRow; together the two fields are this argument's whole
            ''' payload.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Takes a spGetPivotBenchmarkDataRow and an action, both required, in the same order
            ''' as every other argument class here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spGetPivotBenchmarkDataRow, ByVal action As DataRowAction)
                ' Runs the EventArgs base constructor before the fields below are written.
                MyBase.New
                ' Accepts Nothing without a check; Row returns exactly what is stored.
                Me.eventRow = row
                ' The action is kept as given, with no range check against the named DataRowAction
                ' members.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spGetPivotBenchmarkDataRow
                Get
                    ' Returns the stored row; nothing in this getter recomputes or fetches it.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the enum fixed at construction, so every read during one handler
                    ' call agrees.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOCurrencyRateCalsavoRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Private and written only in the constructor, so the aaDORDAVIOCurrencyRateCalsavoRow
            ''' carried by this argument stays fixed.
            ''' </summary>
            Private eventRow As aaDORDAVIOCurrencyRateCalsavoRow
            
            ''' <summary>
            ''' Holds the action reported alongside eventRow; the value is stored directly in the
            ''' field.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Single constructor requiring both values; an action must always be chosen when the
            ''' argument is built.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOCurrencyRateCalsavoRow, ByVal action As DataRowAction)
                ' Calls the EventArgs base constructor, which holds no payload, before storing
                ' this class's two values.
                MyBase.New
                ' No Nothing check; the stored row is whatever the caller provided.
                Me.eventRow = row
                ' Stored unvalidated, so Action returns precisely the caller's value.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOCurrencyRateCalsavoRow
                Get
                    ' Returns the stored row as is; the getter has no side effects.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Distinguishes the kinds of change to an aaDORDAVIOCurrencyRateCalsavoRow, since one event
            ''' type carries them all.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the action unchanged, for example Delete when DataRowAction.Delete
                    ' was passed at construction.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexIndexBasketDefCalsavoRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Assigned once in the constructor; the row cannot be replaced through this class
            ''' afterwards.
            ''' </summary>
            Private eventRow As LorvoVexIndexBasketDefCalsavoRow
            
            ''' <summary>
            ''' Stores how eventRow changed; only the Action property exposes it.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' The row and the action are both required; no other constructor exists.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexIndexBasketDefCalsavoRow, ByVal action As DataRowAction)
                ' Base EventArgs construction runs first, then the two stores that make up the
                ' payload.
                MyBase.New
                ' The row goes in unchecked, so a Nothing value would be stored and later
                ' returned.
                Me.eventRow = row
                ' No validation of the action; the value is returned unchanged by Action.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexIndexBasketDefCalsavoRow
                Get
                    ' Typed as LorvoVexIndexBasketDefCalsavoRow; the getter just reads the stored
                    ' field.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers branch on this for the LorvoVexIndexBasketDefCalsavoRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored value; DataRowAction.ChangeCurrentAndOriginal given at
                    ' construction is reported as that same member.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class TmpNorrotorXenosCoreRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Private and written only by the constructor, so this event always reports the row it
            ''' was created with.
            ''' </summary>
            Private eventRow As TmpNorrotorXenosCoreRow
            
            ''' <summary>
            ''' The DataRowAction paired with eventRow; no further state is held by the class.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Both the TmpNorrotorXenosCoreRow and the action must be supplied together; no
            ''' overloads exist.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As TmpNorrotorXenosCoreRow, ByVal action As DataRowAction)
                ' Calls the EventArgs base constructor before this class assigns its two fields.
                MyBase.New
                ' Stored without checking for Nothing, so handlers may receive Nothing from Row.
                Me.eventRow = row
                ' Kept as given; values that match no named DataRowAction member are not rejected.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As TmpNorrotorXenosCoreRow
                Get
                    ' Returns the stored row; reading it does not alter the event or the row.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Reports which change happened to the TmpNorrotorXenosCoreRow; commits and rollbacks
            ''' use this same event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the enum fixed at construction, unchanged on every read.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class TmpNorrotorXenosFAMRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Set once in the constructor and never reassigned, which keeps the reported
            ''' TmpNorrotorXenosFAMRow fixed.
            ''' </summary>
            Private eventRow As TmpNorrotorXenosFAMRow
            
            ''' <summary>
            ''' Holds the change kind for eventRow; Action is the only way to read it.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Requires the row and the action up front; the argument cannot exist without both.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As TmpNorrotorXenosFAMRow, ByVal action As DataRowAction)
                ' Runs the EventArgs constructor, which stores nothing, before the two
                ' assignments.
                MyBase.New
                ' No Nothing check on the row, so Row mirrors exactly what was passed.
                Me.eventRow = row
                ' The action is stored as supplied and not mapped to any other value.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As TmpNorrotorXenosFAMRow
                Get
                    ' Returns the stored row without lookup or side effects.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers check this before acting on the TmpNorrotorXenosFAMRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored action; with DataRowAction.Commit passed in, this returns
                    ' Commit.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class TmpNorrotorNcmMovementRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Private and assigned only by the constructor, so the reported
            ''' TmpNorrotorNcmMovementRow is fixed for the life of the argument.
            ''' </summary>
            Private eventRow As TmpNorrotorNcmMovementRow
            
            ''' <summary>
            ''' Companion to eventRow holding the DataRowAction; read only through Action.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Single two-parameter constructor; both the row and the action are mandatory.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As TmpNorrotorNcmMovementRow, ByVal action As DataRowAction)
                ' Calls the EventArgs base constructor before storing this class's payload.
                MyBase.New
                ' The row is stored without a Nothing test, so Nothing passes through to Row.
                Me.eventRow = row
                ' No range check on the action; Action returns it exactly as given.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As TmpNorrotorNcmMovementRow
                Get
                    ' Returns the stored row directly, with no computation, so reads are stable.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Any DataRowAction value is passed through for the TmpNorrotorNcmMovementRow, so
            ''' handlers test for the actions they handle.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the action fixed at construction; for example, DataRowAction.Change
                    ' comes back as Change on every call.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event handler
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexInterestRateCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexInterestRateCalsavoRowChangeEvent)
        
        '''<summary>
        '''Row event handler
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOBenchmarkCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOBenchmarkCalsavoRowChangeEvent)
        
        '''<summary>
        '''Row event handler
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOCurrencyPairCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOCurrencyPairCalsavoRowChangeEvent)
        
        '''<summary>
        '''Row event handler
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TmpNorrotorXenosCoreRowChangeEventHandler(ByVal sender As Object, ByVal e As TmpNorrotorXenosCoreRowChangeEvent)
        
        '''<summary>
        '''Row event handler
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TmpNorrotorXenosFAMRowChangeEventHandler(ByVal sender As Object, ByVal e As TmpNorrotorXenosFAMRowChangeEvent)
        
        '''<summary>
        '''Row event handler
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TmpNorrotorNcmMovementRowChangeEventHandler(ByVal sender As Object, ByVal e As TmpNorrotorNcmMovementRowChangeEvent)
        
        '''<summary>
        '''Row event handler
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexIndexCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexIndexCalsavoRowChangeEvent)
        
        '''<summary>
        '''Row event handler
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexIndexTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexIndexTrnRowChangeEvent)
        
        '''<summary>
        '''Row event handler
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexSpecialIndexCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexSpecialIndexCalsavoRowChangeEvent)
        
        '''<summary>
        '''Row event handler
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexSpIndexIntRateTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexSpIndexIntRateTrnRowChangeEvent)
        
        '''<summary>
        '''Row event handler
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexIndexBasketDefCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexIndexBasketDefCalsavoRowChangeEvent)
        
    End Class
    
End Namespace
