' Defines event-argument classes nested in the DsProUTFFo DataSet, each pairing one typed row with
' the DataRowAction that describes what happened to it. Every class has the same shape: the
' constructor stores the row and the action in two private fields, and the read-only Row and
' Action properties return them unchanged. No shown member writes either field outside a
' constructor, so a handler reads exactly the values the args were built with. Row hands back the
' reference it was given, not a copy, so changes made through it reach the same row object the
' sender holds.
Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet

    Partial Public Class BoAAAUPricingInputTrnSettleDateRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Reads the stored action for a BoAAAUPricingInputTrnSettleDateRow change without
        ''' computing anything, so repeated reads on one instance return the same value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' DataRowAction is a value type, so the caller receives a copy and cannot alter
                ' what this instance reports.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Because it inherits EventArgs, it can serve as the e argument of a standard (sender, e)
    ''' handler. EventArgs holds no data of its own, so the row and the action exist only in the two
    ''' private fields below.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class BoAAAUPricingInputTrnPerfEqualRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Holds a reference to the row, not a snapshot of its contents. Column values read through
        ''' Row reflect the row as it is when read, not as it was when the event was built.
        ''' </summary>
        Private eventRow As BoAAAUPricingInputTrnPerfEqualRow

        ''' <summary>
        ''' DataRowAction is declared as a flags enumeration, so test for a member with And rather
        ''' than =. For example, with Action = Add (16), (Action And DataRowAction.Add) &lt;&gt; 0
        ''' is True.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Marked DebuggerNonUserCode, so a debugger using Just My Code steps over this constructor
        ''' instead of stopping in it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As BoAAAUPricingInputTrnPerfEqualRow, ByVal action As Global.System.Data.DataRowAction)
            ' Visual Basic allows the base constructor call only as the first statement, so it
            ' must stay ahead of the field assignments.
            MyBase.New
            ' Neither argument is checked. If Nothing is passed for row, it is stored and Row
            ' later returns Nothing.
            Me.eventRow = row
            ' The two assignments are independent, so their order does not matter. Passing the
            ' keyword Nothing for action stores 0, which is DataRowAction.Nothing.
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Typed as BoAAAUPricingInputTrnPerfEqualRow rather than DataRow, so a handler can read
        ''' its members without a cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As BoAAAUPricingInputTrnPerfEqualRow
            Get
                ' Returns the same object that was handed to the constructor.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' There is no setter, and only the constructor writes the field, so a handler cannot
        ''' change the action that later handlers see.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the action as it was recorded. It does not re-examine the row, so it can
                ' differ from what later happened to the row.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a _SettingRow and the action applied to it. Neither member can be replaced after
    ''' construction, because both properties are read-only and the fields are private.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class _SettingRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Private, so only code inside this class can assign it. In the code shown here, only the
        ''' constructor does.
        ''' </summary>
        Private eventRow As _SettingRow

        ''' <summary>
        ''' Stored exactly as supplied. Combinations of flags are kept as given, without splitting
        ''' or validation.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Accepts any row, including Nothing, and any DataRowAction value, including one not
        ''' declared in the enumeration, because no check is made.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As _SettingRow, ByVal action As Global.System.Data.DataRowAction)
            ' Runs the EventArgs constructor first, as Visual Basic requires before any field is
            ' set.
            MyBase.New
            ' Stores the reference, so later changes made to the row's columns remain visible
            ' through Row.
            Me.eventRow = row
            ' Assigned last, but nothing depends on this order.
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Returns a _SettingRow directly, which saves callers a cast from DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As _SettingRow
            Get
                ' A handler that needs the row's state at the moment of the event must copy the
                ' values it needs here, because the object can change afterwards.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Read-only. The value returned is the one fixed by the constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' The returned DataRowAction is copied on return, so assigning to the caller's
                ' variable leaves this field untouched.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries an aaDORDAVIOFundCalsavoRow and the action reported with it. No member changes either field
    ''' after construction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class aaDORDAVIOFundCalsavoRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Holds the aaDORDAVIOFundCalsavoRow by reference, so two event instances built with the
        ''' same row share one object.
        ''' </summary>
        Private eventRow As aaDORDAVIOFundCalsavoRow

        ''' <summary>
        ''' Flags enumeration field. Compare with And when a value may carry more than one bit; for
        ''' example, ChangeOriginal is 32 and ChangeCurrentAndOriginal is 64, and these are separate
        ''' bits.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Takes the row and the action in that order. Because the two parameters have different
        ''' types, swapped arguments fail to compile instead of mixing silently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As aaDORDAVIOFundCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            ' The base call must stay first. EventArgs adds no state that the properties below
            ' depend on.
            MyBase.New
            ' No Nothing check, so Nothing flows through to Row unchanged.
            Me.eventRow = row
            ' Passing the keyword Nothing for action stores 0, which is DataRowAction.Nothing.
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Typed to aaDORDAVIOFundCalsavoRow, so member access needs no conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As aaDORDAVIOFundCalsavoRow
            Get
                ' Returns the stored reference itself. It does not clone the row.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Skipped by a debugger set to Just My Code, because the attribute marks it as non-user
        ''' code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Reports the action as recorded at construction, whatever has since happened to
                ' the row.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Wraps a spAutoCreateMaturedFundOPOrderRow and its DataRowAction. Equals is not overridden,
    ''' so two instances holding the same row and action are still unequal under Equals.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class spAutoCreateMaturedFundOPOrderRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Reference to the row. Its column contents can change after construction even though this
        ''' field cannot.
        ''' </summary>
        Private eventRow As spAutoCreateMaturedFundOPOrderRow

        ''' <summary>
        ''' Holds an enumeration value, so it never holds Nothing. An unset value reads as 0, which
        ''' is DataRowAction.Nothing.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' The constructor is the only place in this class where either field is written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As spAutoCreateMaturedFundOPOrderRow, ByVal action As Global.System.Data.DataRowAction)
            ' Base constructor first, as the language requires.
            MyBase.New
            ' Stored without validation; Nothing is kept as Nothing.
            Me.eventRow = row
            ' Stored exactly as given.
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Exposes the row under its own type, spAutoCreateMaturedFundOPOrderRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As spAutoCreateMaturedFundOPOrderRow
            Get
                ' Every read returns the same reference.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Has no setter, so handlers later in an invocation chain see the same action as earlier
        ''' ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' A copy of the enumeration value is returned.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Pairs a spUTFExecuteModuleRow with the action reported for it, for use as the e argument of
    ''' a (sender, e) handler.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class spUTFExecuteModuleRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Shared reference to the row, not a snapshot of it.
        ''' </summary>
        Private eventRow As spUTFExecuteModuleRow

        ''' <summary>
        ''' Flags value. Test individual members with And; for example, Delete is 1 and (Action And
        ''' DataRowAction.Delete) &lt;&gt; 0 detects it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' No guard on either argument, so any row reference, including Nothing, is accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As spUTFExecuteModuleRow, ByVal action As Global.System.Data.DataRowAction)
            ' Required first statement before the field assignments.
            MyBase.New
            ' A row passed as Nothing is returned by Row as Nothing.
            Me.eventRow = row
            ' Neither assignment depends on the other.
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Returns the exact type, so no cast from DataRow is needed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As spUTFExecuteModuleRow
            Get
                ' Same object as the constructor's row argument.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Read-only, and unchanged after construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the recorded action by value.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event arguments pairing a pLorvoVexPositionMstHstSelectUTFCurCorpRow with the action applied to
    ''' it. Neither field changes after construction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class pLorvoVexPositionMstHstSelectUTFCurCorpRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Reference to the pLorvoVexPositionMstHstSelectUTFCurCorpRow. Edits made through Row go
        ''' to that same row object.
        ''' </summary>
        Private eventRow As pLorvoVexPositionMstHstSelectUTFCurCorpRow

        ''' <summary>
        ''' The flags enumeration value, stored as supplied.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Accepts Nothing for row without complaint, because no argument check is made.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As pLorvoVexPositionMstHstSelectUTFCurCorpRow, ByVal action As Global.System.Data.DataRowAction)
            ' The base EventArgs constructor runs before the fields are set.
            MyBase.New
            ' Keeps the reference, not a copy of the row.
            Me.eventRow = row
            ' Passing the keyword Nothing here stores DataRowAction.Nothing (0).
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Strongly typed accessor, so callers avoid casting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As pLorvoVexPositionMstHstSelectUTFCurCorpRow
            Get
                ' Repeated reads give the same reference.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Not writable from outside the class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Value copy of the stored action.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a sp_UTFCoolingOffRow and the action applied to it. Neither can be changed after
    ''' construction, because both properties are read-only.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class sp_UTFCoolingOffRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Shared row reference. The row's column values may change after the event is built.
        ''' </summary>
        Private eventRow As sp_UTFCoolingOffRow

        ''' <summary>
        ''' Stored flags value. Use And to test for a member when bits may be combined.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Marked DebuggerNonUserCode, so Just My Code stepping passes over it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As sp_UTFCoolingOffRow, ByVal action As Global.System.Data.DataRowAction)
            ' Base call first, as Visual Basic requires.
            MyBase.New
            ' Nothing is accepted and kept.
            Me.eventRow = row
            ' Assignment order has no effect.
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Typed as sp_UTFCoolingOffRow so handlers can use its members directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As sp_UTFCoolingOffRow
            Get
                ' Returns the stored reference, not a new row.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' There is no setter, so the value is fixed for the life of the instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the action as recorded, not as recomputed from the row.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Pairs an aaUTFAttributeCalsavoRow with its DataRowAction, fixed at construction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class aaUTFAttributeCalsavoRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Reference to the aaUTFAttributeCalsavoRow. Two events built with the same row point to
        ''' one object.
        ''' </summary>
        Private eventRow As aaUTFAttributeCalsavoRow

        ''' <summary>
        ''' Holds an enumeration value, so it defaults to 0, DataRowAction.Nothing, rather than to
        ''' Nothing.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Performs no argument checks before storing the values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As aaUTFAttributeCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            ' The EventArgs base constructor runs first.
            MyBase.New
            ' A Nothing row is stored as Nothing.
            Me.eventRow = row
            ' Kept exactly as passed, including combined flags.
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Returns the row under its specific type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As aaUTFAttributeCalsavoRow
            Get
                ' Same object as was supplied to the constructor.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Read-only access to the stored action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returned by value, so the caller cannot change the stored field.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event arguments for aaUTFAttributeCodeCalsavoRow changes. The row and action cannot be changed
    ''' after construction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class aaUTFAttributeCodeCalsavoRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Reference to the row. Column edits made through it are shared with the sender.
        ''' </summary>
        Private eventRow As aaUTFAttributeCodeCalsavoRow

        ''' <summary>
        ''' Flags enumeration. For example, with Action = Change (2), (Action And
        ''' DataRowAction.Change) &lt;&gt; 0 is True.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Any row reference is accepted, including Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As aaUTFAttributeCodeCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            ' Must remain the first statement.
            MyBase.New
            ' Stores the reference, not a copy.
            Me.eventRow = row
            ' The two fields are independent of each other.
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Typed as aaUTFAttributeCodeCalsavoRow, so no cast is needed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As aaUTFAttributeCodeCalsavoRow
            Get
                ' Returns the stored reference.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Has no setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns a copy of the value.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Holds an aaUTFRSPCalsavoRow and its DataRowAction as a pair that is never reassigned.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class aaUTFRSPCalsavoRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Reference field for the aaUTFRSPCalsavoRow. Later edits to the row are visible through
        ''' Row.
        ''' </summary>
        Private eventRow As aaUTFRSPCalsavoRow

        ''' <summary>
        ''' Enumeration value fixed by the constructor.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Passes both values straight into the fields, without validation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As aaUTFRSPCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            ' Base call first.
            MyBase.New
            ' Nothing is kept as Nothing.
            Me.eventRow = row
            ' Passing the keyword Nothing stores DataRowAction.Nothing, which is 0.
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Typed accessor for the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As aaUTFRSPCalsavoRow
            Get
                ' Same reference on every read.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Read-only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returned by value.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Pairs a sp_UTFGetStockPriceRow with its DataRowAction. Because Equals is not overridden,
    ''' separate instances compare unequal even when their contents match.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class sp_UTFGetStockPriceRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Holds a reference, so the row's current column values are what Row exposes.
        ''' </summary>
        Private eventRow As sp_UTFGetStockPriceRow

        ''' <summary>
        ''' Flags value, stored unchanged.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Skipped under Just My Code debugging.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As sp_UTFGetStockPriceRow, ByVal action As Global.System.Data.DataRowAction)
            ' Required first statement.
            MyBase.New
            ' No Nothing check.
            Me.eventRow = row
            ' Order relative to the row assignment is irrelevant.
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Typed as sp_UTFGetStockPriceRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As sp_UTFGetStockPriceRow
            Get
                ' Returns the constructor's argument.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' No setter is provided.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Reports the recorded action, not a value derived from the row.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a BoUTFUnitPricesTrnRow together with the action reported for it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class BoUTFUnitPricesTrnRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Shared reference to the row.
        ''' </summary>
        Private eventRow As BoUTFUnitPricesTrnRow

        ''' <summary>
        ''' Defaults to DataRowAction.Nothing (0) if it were ever left unassigned. The constructor
        ''' always sets it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Accepts any row, including Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As BoUTFUnitPricesTrnRow, ByVal action As Global.System.Data.DataRowAction)
            ' Base constructor runs first.
            MyBase.New
            ' Stored as a reference.
            Me.eventRow = row
            ' Stored exactly as supplied.
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Exposes the specific row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As BoUTFUnitPricesTrnRow
            Get
                ' Returns the same object every time.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Read-only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Value copy.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Wraps a sp_UTFGetEditnReversalViewRow and its action. Both are set once, in the constructor.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class sp_UTFGetEditnReversalViewRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Row reference. Edits made through it are shared with the sender.
        ''' </summary>
        Private eventRow As sp_UTFGetEditnReversalViewRow

        ''' <summary>
        ''' Flags enumeration. Test members with And.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' No checks are made on either argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As sp_UTFGetEditnReversalViewRow, ByVal action As Global.System.Data.DataRowAction)
            ' Must be first.
            MyBase.New
            ' Nothing passes through to Row unchanged.
            Me.eventRow = row
            ' Independent of the row assignment.
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Typed accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As sp_UTFGetEditnReversalViewRow
            Get
                ' Returns the stored reference.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' There is no setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returned by value.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a spSimulateIncomeDistributionRow and the action applied to it, for use as the e
    ''' argument of a (sender, e) handler.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class spSimulateIncomeDistributionRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Reference, not a snapshot of the row.
        ''' </summary>
        Private eventRow As spSimulateIncomeDistributionRow

        ''' <summary>
        ''' Flags value. For example, (Action And DataRowAction.Rollback) &lt;&gt; 0 detects
        ''' Rollback, which is 4.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Accepts Nothing for row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As spSimulateIncomeDistributionRow, ByVal action As Global.System.Data.DataRowAction)
            ' Base call first.
            MyBase.New
            ' Stores the reference.
            Me.eventRow = row
            ' Stored as given.
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Typed as spSimulateIncomeDistributionRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As spSimulateIncomeDistributionRow
            Get
                ' Same object on every read.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Read-only after construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns a copy.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Pairs a spUTFMatchingProcessEditRow with its DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class spUTFMatchingProcessEditRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The row can change even though this field cannot.
        ''' </summary>
        Private eventRow As spUTFMatchingProcessEditRow

        ''' <summary>
        ''' Enumeration field, stored as supplied.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' No argument validation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As spUTFMatchingProcessEditRow, ByVal action As Global.System.Data.DataRowAction)
            ' Required first statement.
            MyBase.New
            ' Nothing stays Nothing.
            Me.eventRow = row
            ' Passing the keyword Nothing stores 0, which is DataRowAction.Nothing.
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Specific row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As spUTFMatchingProcessEditRow
            Get
                ' Stored reference.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' No setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returned by value.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a spUTFUpdateInterSwitchInValueRow and the action applied to it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class spUTFUpdateInterSwitchInValueRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Shared row reference.
        ''' </summary>
        Private eventRow As spUTFUpdateInterSwitchInValueRow

        ''' <summary>
        ''' Flags value. Compare members with And.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Accepts any arguments without checking them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As spUTFUpdateInterSwitchInValueRow, ByVal action As Global.System.Data.DataRowAction)
            ' Base constructor first.
            MyBase.New
            ' Reference is stored.
            Me.eventRow = row
            ' Order is irrelevant.
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Typed accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As spUTFUpdateInterSwitchInValueRow
            Get
                ' Same reference as was passed in.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Read-only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Copy of the value.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Wraps a TrnImportFileRow and its action. Both properties are read-only.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class TrnImportFileRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Reference to the row.
        ''' </summary>
        Private eventRow As TrnImportFileRow

        ''' <summary>
        ''' Flags enumeration value.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Nothing is accepted for row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As TrnImportFileRow, ByVal action As Global.System.Data.DataRowAction)
            ' Must stay first.
            MyBase.New
            ' Stores the reference.
            Me.eventRow = row
            ' Stored unchanged.
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Typed as TrnImportFileRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As TrnImportFileRow
            Get
                ' Returns the stored object.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' No setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Recorded action, returned by value.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a TrnClientBankRow together with its DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class TrnClientBankRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Shared reference. Later column edits are visible through Row.
        ''' </summary>
        Private eventRow As TrnClientBankRow

        ''' <summary>
        ''' Set only by the constructor.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' No checks on the arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As TrnClientBankRow, ByVal action As Global.System.Data.DataRowAction)
            ' Base call first.
            MyBase.New
            ' Nothing is kept.
            Me.eventRow = row
            ' Stored exactly as given.
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Typed accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As TrnClientBankRow
            Get
                ' Same reference every time.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Read-only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Value copy.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Pairs a TrnImportFileMapRow with its action. Both are fixed for the life of the instance.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class TrnImportFileMapRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Reference to the row, not a copy.
        ''' </summary>
        Private eventRow As TrnImportFileMapRow

        ''' <summary>
        ''' Flags value. Test with And.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Accepts Nothing for row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As TrnImportFileMapRow, ByVal action As Global.System.Data.DataRowAction)
            ' Required first statement.
            MyBase.New
            ' Stores the reference.
            Me.eventRow = row
            ' Independent of the row assignment.
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Specific row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As TrnImportFileMapRow
            Get
                ' Returns the stored object.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' No setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returned by value.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a TrnMessageRow and the action reported with it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class TrnMessageRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Shared row reference.
        ''' </summary>
        Private eventRow As TrnMessageRow

        ''' <summary>
        ''' Enumeration value. It is 0, DataRowAction.Nothing, when the keyword Nothing is passed
        ''' in.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' No argument validation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As TrnMessageRow, ByVal action As Global.System.Data.DataRowAction)
            ' Base call first.
            MyBase.New
            ' Reference stored as given.
            Me.eventRow = row
            ' Stored unchanged.
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Typed as TrnMessageRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As TrnMessageRow
            Get
                ' Same object that was supplied.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Read-only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Copy of the value.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Wraps a TempVVMappingRow and its DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class TempVVMappingRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Reference to the row.
        ''' </summary>
        Private eventRow As TempVVMappingRow

        ''' <summary>
        ''' Flags value, set once.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Nothing is accepted for row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As TempVVMappingRow, ByVal action As Global.System.Data.DataRowAction)
            ' Must be first.
            MyBase.New
            ' Stores the reference.
            Me.eventRow = row
            ' Order is irrelevant.
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Typed accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As TempVVMappingRow
            Get
                ' Returns the stored reference.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' No setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returned by value.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries an aaUTFCorporateEventRow and the action applied to it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class aaUTFCorporateEventRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Shared reference. Edits made through it reach the same row object.
        ''' </summary>
        Private eventRow As aaUTFCorporateEventRow

        ''' <summary>
        ''' Flags enumeration. For example, Commit is 8, so (Action And DataRowAction.Commit)
        ''' &lt;&gt; 0 detects it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' No checks are made.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As aaUTFCorporateEventRow, ByVal action As Global.System.Data.DataRowAction)
            ' Base constructor first.
            MyBase.New
            ' Nothing stays Nothing.
            Me.eventRow = row
            ' Stored as supplied.
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Typed as aaUTFCorporateEventRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As aaUTFCorporateEventRow
            Get
                ' Same reference on each read.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Read-only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Value copy.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Pairs a paaUTFCorporateEventSelectStatusRow with its action. Neither can be replaced after
    ''' construction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class paaUTFCorporateEventSelectStatusRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Reference to the row.
        ''' </summary>
        Private eventRow As paaUTFCorporateEventSelectStatusRow

        ''' <summary>
        ''' Flags value.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Accepts Nothing for row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As paaUTFCorporateEventSelectStatusRow, ByVal action As Global.System.Data.DataRowAction)
            ' Required first.
            MyBase.New
            ' Stores the reference.
            Me.eventRow = row
            ' Stored unchanged.
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Specific row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As paaUTFCorporateEventSelectStatusRow
            Get
                ' Returns the stored object.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' No setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returned by value.
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Partial Public Class sp_GetDataAfterUTFCorpEventRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Stores a sp_GetDataAfterUTFCorpEventRow and its action in the eventRow and eventAction
        ''' fields of this partial class, without validating either argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As sp_GetDataAfterUTFCorpEventRow, ByVal action As Global.System.Data.DataRowAction)
            ' Visual Basic allows the base constructor call only as the first statement.
            MyBase.New
            ' Stores the reference, so a Nothing row stays Nothing.
            Me.eventRow = row
            ' Passing the keyword Nothing stores 0, which is DataRowAction.Nothing.
            Me.eventAction = action
        End Sub

    End Class

End Class
End Namespace
