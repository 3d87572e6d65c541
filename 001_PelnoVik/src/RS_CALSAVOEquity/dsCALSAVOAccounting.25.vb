' Defines, inside the dsCALSAVOAccounting DataSet class, one event-argument type per typed row,
' each pairing a row with the DataRowAction that describes what happened to it. Each class whose
' constructor appears here follows one shape: New stores the row and the action in two private
' fields, and read-only Row and Action properties return them. Neither value can be replaced after
' construction. Nothing here raises events or reads table data; these types only carry the pair to
' whoever receives them. Option Strict Off permits implicit narrowing conversions and late
' binding, while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_CALSAVOEquity
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexFeeAccrualTypeCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger treat this getter as non-user code, so stepping
        ''' with Just My Code passes over it rather than stopping inside.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As LorvoVexFeeAccrualTypeCalsavoRow
            Get
                ' Row returns eventRow as it stands, with no check; if the stored row is Nothing,
                ' callers get Nothing and must test for it before reading columns.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action has no setter, so the value reported for this event cannot be changed by any code
        ''' that receives the object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' DataRowAction is a Flags enum (Delete = 1, Change = 2, Rollback = 4, Commit = 8,
                ' Add = 16), so a test such as Action And DataRowAction.Change <> 0 also matches
                ' combined values that an equality test would miss.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDORDAVIOFinGrouping3CalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' eventRow is written only in the constructor below, so every read of Row on one instance
        ''' yields the same aaDORDAVIOFinGrouping3CalsavoRow value.
        ''' </summary>
        Private eventRow As aaDORDAVIOFinGrouping3CalsavoRow
        
        ''' <summary>
        ''' Because DataRowAction is an enum, assigning it stores the number itself; for example,
        ''' constructing with DataRowAction.Add leaves 16 here for the object's whole life.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' No argument is validated: New(Nothing, DataRowAction.Nothing) is accepted and yields an
        ''' object whose Row is Nothing and whose Action is 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIOFinGrouping3CalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            ' EventArgs holds no data of its own, so after this call the two fields assigned next
            ' are the entire payload of the object.
            MyBase.New
            ' The two assignments are independent and neither reads the other, so swapping their
            ' order would not change the result.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Row is typed as aaDORDAVIOFinGrouping3CalsavoRow rather than a general row type, so
        ''' callers can use its members without a cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIOFinGrouping3CalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action reports the operation passed at construction; the class itself never inspects or
        ''' changes the row's state to derive it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class BoAAAGLAssetFinGrpCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' In this declaration, both fields are written only by the constructor, so one instance
        ''' always describes the same BoAAAGLAssetFinGrpCalsavoRow change.
        ''' </summary>
        Private eventRow As BoAAAGLAssetFinGrpCalsavoRow
        
        ''' <summary>
        ''' eventAction pairs with eventRow; both are private, so the read-only properties below are
        ''' the only way to reach either value.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' GeneratedCode names the typed DataSet generator as the source tool; analyzers that
        ''' honour the attribute usually skip these members when reporting warnings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As BoAAAGLAssetFinGrpCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            ' The base EventArgs constructor runs first, before either field is set, so the fields
            ' hold their defaults (Nothing and 0) until the lines below execute.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the BoAAAGLAssetFinGrpCalsavoRow given to New; any later edits made to that row
        ''' are visible through this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As BoAAAGLAssetFinGrpCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' With Action = DataRowAction.Delete (1), a receiver should expect the row to be leaving
        ''' its table rather than carrying new values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDORDAVIOSettlementCodeCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Written only in the constructor below, so handlers see a fixed row and action for one
        ''' aaDORDAVIOSettlementCodeCalsavoRow event.
        ''' </summary>
        Private eventRow As aaDORDAVIOSettlementCodeCalsavoRow
        
        ''' <summary>
        ''' eventAction keeps the DataRowAction given to New, unchanged, for as long as the object
        ''' exists.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Arguments are stored in the order received, with no null test and no range check on the
        ''' action; an undefined numeric DataRowAction would be stored as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIOSettlementCodeCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' eventRow takes the row argument directly, so Row later returns exactly the object
            ' the creator passed in.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed as aaDORDAVIOSettlementCodeCalsavoRow, so reading columns from the returned row
        ''' needs no conversion; with Option Strict Off, an assignment to a narrower type would
        ''' still compile.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIOSettlementCodeCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the stored action unchanged; two objects built with the same row but
                ' different actions, such as Change (2) and Commit (8), report different values
                ' here.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_GetGLItemCodeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' eventRow holds the sp_GetGLItemCodeRow this object describes; it can be Nothing only if
        ''' the creator passed Nothing.
        ''' </summary>
        Private eventRow As sp_GetGLItemCodeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Both parameters are required, with no overload, so every object of this class has an
        ''' explicit row and action from the moment it exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_GetGLItemCodeRow, ByVal action As Global.System.Data.DataRowAction)
            ' The parameterless base call is the only construction step besides the two field
            ' writes; no events or side effects occur here.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_GetGLItemCodeRow
            Get
                ' The getter only reads the field, so repeated calls cost nothing and always
                ' return the same value for a given object.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Marked non-user code, so a breakpoint-free step through an event receiver passes over
        ''' this getter under Just My Code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spCreateFeeAccrualJournalPMEOMRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' As in each class here, the field is private and written once, so the row cannot be
        ''' replaced after the object is built.
        ''' </summary>
        Private eventRow As spCreateFeeAccrualJournalPMEOMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Accepts an spCreateFeeAccrualJournalPMEOMRow and an action; storing happens below, after
        ''' the base constructor has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spCreateFeeAccrualJournalPMEOMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns exactly the row passed to New; a receiver comparing it with Is against a row it
        ''' holds will match when it is that same object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As spCreateFeeAccrualJournalPMEOMRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' If the object was built with DataRowAction.Rollback (4), this returns 4, and a
                ' receiver should treat the row's values as reverted rather than newly set.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spCreateFeeAccrualPMEOMPmtJournalRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the spCreateFeeAccrualPMEOMPmtJournalRow for this event; only the constructor
        ''' assigns it.
        ''' </summary>
        Private eventRow As spCreateFeeAccrualPMEOMPmtJournalRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The constructor is public, so any code may build one of these objects, not only the
        ''' dataset that declares the type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spCreateFeeAccrualPMEOMPmtJournalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' After this line eventRow is set; eventAction is still 0 (DataRowAction.Nothing)
            ' until the next line runs.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As spCreateFeeAccrualPMEOMPmtJournalRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Read-only; the value comes only from the constructor argument and is never derived from
        ''' the row's state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' eventRow stores the pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow that the event is
        ''' about, assigned once in New.
        ''' </summary>
        Private eventRow As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Creating this object changes nothing in any table; it only records which row and which
        ''' action the creator supplied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow
            Get
                ' Returns the row captured at construction; if the row has been removed from its
                ' table since then, reading some of its values may no longer succeed.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' A handler can branch on this value, for example handling Add (16) and Change (2)
        ''' separately, since each is a distinct flag bit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spGenAdHocMJRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Private field for the spGenAdHocMJRow; the Row property below is its only reader.
        ''' </summary>
        Private eventRow As spGenAdHocMJRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Takes the row and action positionally; passing them in the wrong order fails to compile
        ''' because the types differ.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spGenAdHocMJRow, ByVal action As Global.System.Data.DataRowAction)
            ' MyBase.New must come first in a Visual Basic constructor; placing any statement
            ' before it is a compile error.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As spGenAdHocMJRow
            Get
                ' Returns eventRow; the result's type is spGenAdHocMJRow, so members specific to
                ' that row type are available directly.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDORDAVIOBankAccountCalsavoSqlRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' In this declaration, the row and action are fixed at construction for one
        ''' aaDORDAVIOBankAccountCalsavoSqlRow change.
        ''' </summary>
        Private eventRow As aaDORDAVIOBankAccountCalsavoSqlRow
        
        ''' <summary>
        ''' eventAction is set once alongside the row and is the sole source for the Action
        ''' property.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' No validation: a Nothing row is stored as Nothing and surfaces later through Row rather
        ''' than failing here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIOBankAccountCalsavoSqlRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Once this line runs the object is complete; no further initialisation is required
            ' before Row and Action are read.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIOBankAccountCalsavoSqlRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction given at construction; for DataRowAction.Nothing (0) a flag
        ''' test such as Action And DataRowAction.Change is 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class LorvoVexFeeAccrualCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the LorvoVexFeeAccrualCalsavoRow passed in; the field type matches the constructor
        ''' parameter, so no conversion occurs on assignment.
        ''' </summary>
        Private eventRow As LorvoVexFeeAccrualCalsavoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Both values are fixed here; a creator that needs a different action must build a new
        ''' object rather than modify this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As LorvoVexFeeAccrualCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As LorvoVexFeeAccrualCalsavoRow
            Get
                ' The getter has no side effects, so calling it from several receivers of the same
                ' object gives each the same row.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' DataRowAction.Commit (8) here means the change is being accepted, as opposed to Change
        ''' (2), which marks an edit of the current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class LorvoVexFeeAccrualTempTrnRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' eventRow keeps the LorvoVexFeeAccrualTempTrnRow for this event; only New writes it.
        ''' </summary>
        Private eventRow As LorvoVexFeeAccrualTempTrnRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The signature mirrors every other row-change class in this file, differing only in the
        ''' row parameter's type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As LorvoVexFeeAccrualTempTrnRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' The action is stored as passed; a combined value such as Change Or Commit (10) is
            ' kept intact, not split.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As LorvoVexFeeAccrualTempTrnRow
            Get
                ' Returns the stored row; no copy is made by this getter, so edits made through
                ' the returned row affect that same row.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class LorvoVexFeeAccrualTrnHstRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Field for the LorvoVexFeeAccrualTrnHstRow described by this event, assigned exactly
        ''' once.
        ''' </summary>
        Private eventRow As LorvoVexFeeAccrualTrnHstRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The only constructor; there is no default constructor, so a row and an action must
        ''' always be supplied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As LorvoVexFeeAccrualTrnHstRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As LorvoVexFeeAccrualTrnHstRow
            Get
                ' Returns eventRow unchanged; receivers should check for Nothing if the creator
                ' could have passed Nothing.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action for this LorvoVexFeeAccrualTrnHstRow event as given; the class never
        ''' recomputes it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spWrapAccountForceSellingRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Private storage for the spWrapAccountForceSellingRow; external code reads it only
        ''' through Row.
        ''' </summary>
        Private eventRow As spWrapAccountForceSellingRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Builds a fixed row-and-action pair; nothing in the constructor touches the row's table
        ''' or raises other events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spWrapAccountForceSellingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Final constructor step; after it, Action returns the supplied value, for example 1
            ' for DataRowAction.Delete.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As spWrapAccountForceSellingRow
            Get
                ' Row is typed as spWrapAccountForceSellingRow, so a receiver can use that row
                ' type's members without conversion.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spCreateWrapFeeAccrualJournalRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' eventRow holds the spCreateWrapFeeAccrualJournalRow; no method in this class reassigns
        ''' it.
        ''' </summary>
        Private eventRow As spCreateWrapFeeAccrualJournalRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Arguments are taken as given; the class trusts its creator for both values and stores
        ''' them without checks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spCreateWrapFeeAccrualJournalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As spCreateWrapFeeAccrualJournalRow
            Get
                ' Each call returns the same stored row, so receivers can read it as often as
                ' needed without the result changing.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Read-only Action; since DataRowAction is a value type, the caller receives its own copy
        ''' of the number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class LorvoVexWrapFeeAccrualTmpPmtRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Stores the LorvoVexWrapFeeAccrualTmpPmtRow for this event; set once and never cleared.
        ''' </summary>
        Private eventRow As LorvoVexWrapFeeAccrualTmpPmtRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Constructed with a row and an action; the row type here differs from the other classes,
        ''' so the two cannot be mixed up at compile time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As LorvoVexWrapFeeAccrualTmpPmtRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Stores the action last; both fields are then fixed for the object's lifetime.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As LorvoVexWrapFeeAccrualTmpPmtRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored DataRowAction; a receiver that only cares about inserts can compare
        ''' it to DataRowAction.Add (16).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class LorvoVexFeeAccrualEOMTmpPmtRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' In this declaration, the row and action stay as set at construction for one
        ''' LorvoVexFeeAccrualEOMTmpPmtRow change.
        ''' </summary>
        Private eventRow As LorvoVexFeeAccrualEOMTmpPmtRow
        
        ''' <summary>
        ''' The action field is kept beside the row so one object carries both pieces of information
        ''' together.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The row and action are stored without checks; passing Nothing for the row is allowed and
        ''' is reported unchanged by Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As LorvoVexFeeAccrualEOMTmpPmtRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the LorvoVexFeeAccrualEOMTmpPmtRow given at construction, typed so its columns
        ''' can be read directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As LorvoVexFeeAccrualEOMTmpPmtRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the action captured in New; a test with And against DataRowAction.Change
                ' detects an edit even in a combined value.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spCreateWrapFeePmtJournalRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' eventRow for the spCreateWrapFeePmtJournalRow; private, single assignment in New.
        ''' </summary>
        Private eventRow As spCreateWrapFeePmtJournalRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' No overloads exist, so this two-argument form is the only way to create the object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spCreateWrapFeePmtJournalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As spCreateWrapFeePmtJournalRow
            Get
                ' The getter is side-effect free, so reading Row several times from one receiver
                ' does no extra work beyond the field read.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns eventAction as stored; no default is substituted when the creator passed
        ''' DataRowAction.Nothing (0).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow for this event, assigned
        ''' only by the constructor.
        ''' </summary>
        Private eventRow As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The parameter types fix what can be stored: only this specific row type and a
        ''' DataRowAction are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow
            Get
                ' Returns the row supplied to New; the same object is returned on every call.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored action; for example, an object built with
        ''' DataRowAction.ChangeOriginal (32) reports 32 here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spAutoWrapFeeSetOffRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Private row field for spAutoWrapFeeSetOffRow events; the Row property is its only public
        ''' view.
        ''' </summary>
        Private eventRow As spAutoWrapFeeSetOffRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the arguments after the base constructor; the object does not validate either
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spAutoWrapFeeSetOffRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As spAutoWrapFeeSetOffRow
            Get
                ' Returns the spAutoWrapFeeSetOffRow given at construction, typed so no cast is
                ' needed.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Marked DebuggerNonUserCode like the other members, so the debugger passes over it under
        ''' Just My Code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class LorvoVexWrapFeeAccrualHstRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' In this declaration, the row and action are fixed at construction for one
        ''' LorvoVexWrapFeeAccrualHstRow change.
        ''' </summary>
        Private eventRow As LorvoVexWrapFeeAccrualHstRow
        
        ''' <summary>
        ''' Keeps the DataRowAction for this LorvoVexWrapFeeAccrualHstRow event alongside the row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The public two-argument constructor is the only way to set the fields, which keeps the
        ''' pair consistent for the object's lifetime.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As LorvoVexWrapFeeAccrualHstRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Stores the action; with DataRowAction.ChangeCurrentAndOriginal (64), both the
            ' current and original values of the row are meant to have changed.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As LorvoVexWrapFeeAccrualHstRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action simply returns eventAction; it is not derived from the row's own state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pGetAutoWrapFeePaymentDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Field for the pGetAutoWrapFeePaymentDataRow this event concerns; written once in New.
        ''' </summary>
        Private eventRow As pGetAutoWrapFeePaymentDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' No checks are made, so a Nothing row stored here reaches the receiver unchanged through
        ''' Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pGetAutoWrapFeePaymentDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pGetAutoWrapFeePaymentDataRow
            Get
                ' Returns the stored pGetAutoWrapFeePaymentDataRow; the result is Nothing only if
                ' Nothing was passed in.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction fixed at construction; the flag values allow one test to cover
        ''' several actions, for example And (Add Or Change) &lt;&gt; 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spCreateBankInterestMonthEndRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row field for spCreateBankInterestMonthEndRow events, assigned only in the constructor
        ''' below.
        ''' </summary>
        Private eventRow As spCreateBankInterestMonthEndRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' As elsewhere, the base call comes first and then the two field assignments; there is no
        ''' other setup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spCreateBankInterestMonthEndRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As spCreateBankInterestMonthEndRow
            Get
                ' Returns the spCreateBankInterestMonthEndRow captured in New, identical on every
                ' call.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored action as given, with no translation or default applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class aaDORDAVIOBankAccountCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' eventRow is typed as aaDORDAVIOBankAccountCalsavoRow, distinct from
        ''' aaDORDAVIOBankAccountCalsavoSqlRow, so events for the two row types cannot be confused.
        ''' </summary>
        Private eventRow As aaDORDAVIOBankAccountCalsavoRow
        
        ''' <summary>
        ''' eventAction pairs with eventRow; as a DataRowAction enum it defaults to 0
        ''' (DataRowAction.Nothing) until something assigns it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
    End Class
    
End Class
End Namespace
