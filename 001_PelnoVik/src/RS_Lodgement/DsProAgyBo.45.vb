Namespace RS_Lodgement
Partial Public Class DsProAgyBo
    Inherits DataSet

    ''' <summary>
    ''' Event data for a change to one _AgentLicenseInfoCalsavoRow: the row and the DataRowAction that
    ''' changed it. Both are fixed at construction and exposed read-only, so every handler of the
    ''' same event sees the same pair.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Class _AgentLicenseInfoCalsavoRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Only the constructor assigns these fields. Nothing in this class writes them again, even
        ''' though they lack the ReadOnly modifier.
        ''' </summary>
        Private eventRow As DsProAgyBo._AgentLicenseInfoCalsavoRow
        ''' <summary>
        ''' Before New runs, this field holds DataRowAction.Nothing, the enum's zero value. The only
        ''' constructor overwrites it with the caller's argument before any code outside the class
        ''' can read it.
        ''' </summary>
        Private eventAction As DataRowAction

        ''' <summary>
        ''' Nothing is validated here. A Nothing row, or any DataRowAction value including
        ''' DataRowAction.Nothing, is stored as given, so handlers should not assume Row is set.
        ''' </summary>
        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New(ByVal row As DsProAgyBo._AgentLicenseInfoCalsavoRow, ByVal action As DataRowAction)
            ' EventArgs holds no state of its own, so this call only completes base construction.
            ' Moving the assignments before or after it would change nothing.
            MyBase.New()
            ' Assigning the row first or the action first gives the same result, because neither
            ' assignment reads the other field and no other code runs between them.
            Me.eventRow = row
            ' This class declares a constructor with parameters, so VB supplies no parameterless
            ' one. Every instance therefore carries an action chosen by whoever created it.
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' DebuggerNonUserCode lets the debugger step over this getter when Just My Code is
        ''' enabled.
        ''' </summary>
        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Row() As DsProAgyBo._AgentLicenseInfoCalsavoRow
            Get
                ' Every read returns exactly the object handed to the constructor. No copy is made
                ' here.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Tells the handler why the event fired, such as Add, Change, Delete, Commit or Rollback.
        ''' Handlers that care about only some of these should test it before using Row.
        ''' </summary>
        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' DataRowAction is a Flags enum, so a handler may test bits. With Action equal to
                ' Add (16), Action And DataRowAction.Change (2) gives 0, so a Change check fails,
                ' while Action = DataRowAction.Add is True.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a changed _AgentAttributeCodeCalsavoRow and its action. It has the same shape as the
    ''' other classes in this file, but the types are distinct, so one class cannot stand in for
    ''' another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Class _AgentAttributeCodeCalsavoRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The field is Private, so neither outside code nor a derived class can write it. The Row
        ''' property below is the only way this value leaves the instance.
        ''' </summary>
        Private eventRow As DsProAgyBo._AgentAttributeCodeCalsavoRow
        Private eventAction As DataRowAction

        ''' <summary>
        ''' DebuggerNonUserCode also applies to the constructor, so with Just My Code on, stepping
        ''' into New returns straight to the caller instead of walking through these assignments.
        ''' </summary>
        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New(ByVal row As DsProAgyBo._AgentAttributeCodeCalsavoRow, ByVal action As DataRowAction)
            MyBase.New()
            ' The row is stored exactly as received. If it is Nothing, that is what Row later
            ' returns, because no default or fallback is substituted.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Row() As DsProAgyBo._AgentAttributeCodeCalsavoRow
            Get
                ' The getter does no lookup and no check. A Nothing row given to New comes back as
                ' Nothing, so handlers that use the row's members should test it first.
                Return Me.eventRow
            End Get
        End Property

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Nothing validates the enum here. A caller that passes an undefined number such
                ' as CType(128, DataRowAction) into New gets that same 128 back from this
                ' property.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Change event data for spGetAgentListingRow. The row and action are set once in the
    ''' constructor and never reassigned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Class spGetAgentListingRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The declared type fixes what Row hands back: an spGetAgentListingRow or Nothing.
        ''' Handlers can use it without a cast.
        ''' </summary>
        Private eventRow As DsProAgyBo.spGetAgentListingRow
        Private eventAction As DataRowAction

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New(ByVal row As DsProAgyBo.spGetAgentListingRow, ByVal action As DataRowAction)
            MyBase.New()
            ' The constructor only stores its arguments. Plain field assignments cannot throw, so
            ' New succeeds whatever row and action it is given.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Row() As DsProAgyBo.spGetAgentListingRow
            Get
                ' Returns the field directly. No other member of this class writes it after New,
                ' so consecutive reads give the same result for the life of the instance.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Action is not Overridable, and the class is not NotInheritable. A subclass could only
        ''' shadow this property, and callers holding a reference typed as this class would still
        ''' reach this getter.
        ''' </summary>
        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Change event data for _AgentLendingHstRow. Handlers receive the row together with the
    ''' DataRowAction that was applied to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Class _AgentLendingHstRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The class stores the row without testing it or reading its columns. Whatever state the
        ''' row is in reaches handlers as it was when New received it.
        ''' </summary>
        Private eventRow As DsProAgyBo._AgentLendingHstRow
        Private eventAction As DataRowAction

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New(ByVal row As DsProAgyBo._AgentLendingHstRow, ByVal action As DataRowAction)
            MyBase.New()
            ' Only two values are kept: the row and the action. The instance records nothing about
            ' the table, the DataSet or when the change happened.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Row() As DsProAgyBo._AgentLendingHstRow
            Get
                ' Row and Action are independent. Reading one never touches the field behind the
                ' other, so they can be read in either order.
                Return Me.eventRow
            End Get
        End Property

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' A value built from several flags, such as 10 for Change Or Commit, comes back as
                ' that single number. Split it with And tests, because Action =
                ' DataRowAction.Change would be False for 10.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Change event data for sp_GenerateAgentLendingHstRow. This is a separate type from the
    ''' _AgentLendingHstRow event class above, so handlers for one table do not receive the other's
    ''' rows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Class sp_GenerateAgentLendingHstRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Only an sp_GenerateAgentLendingHstRow, or Nothing, can come back through Row. The
        ''' field's type, not any check in New, is what keeps out rows of other tables.
        ''' </summary>
        Private eventRow As DsProAgyBo.sp_GenerateAgentLendingHstRow
        Private eventAction As DataRowAction

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New(ByVal row As DsProAgyBo.sp_GenerateAgentLendingHstRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            ' Both fields are set by the time New returns, so Row and Action agree with each other
            ' from the very first read.
            Me.eventAction = action
        End Sub

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Row() As DsProAgyBo.sp_GenerateAgentLendingHstRow
            Get
                ' No conversion happens between what New stored and what this getter returns,
                ' because the field and the property share one declared type.
                Return Me.eventRow
            End Get
        End Property

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' CInt(Action) exposes the underlying Integer. For example, Delete gives 1 and
                ' Commit gives 8, which helps when logging the action as a number.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Change event data for _AgentTrailerHstRow, holding the row and its action with read-only
    ''' access.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Class _AgentTrailerHstRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The field is only assigned in New. A derived class cannot see it, because Private
        ''' members are not inherited into a subclass's scope.
        ''' </summary>
        Private eventRow As DsProAgyBo._AgentTrailerHstRow
        Private eventAction As DataRowAction

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New(ByVal row As DsProAgyBo._AgentTrailerHstRow, ByVal action As DataRowAction)
            ' EventArgs offers only a parameterless constructor, which is what MyBase.New calls
            ' here. The base class receives none of this class's data.
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Row() As DsProAgyBo._AgentTrailerHstRow
            Get
                ' The getter cannot fail. It reads a field that the constructor always assigned,
                ' so there is no uninitialised case to guard against.
                Return Me.eventRow
            End Get
        End Property

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' When Action is Rollback (4), Action And DataRowAction.Delete (1) gives 0, so a
                ' handler that reacts only to deletions skips the rollback.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Change event data for _AgentAssetClassCalsavoRow. It is distinct from the
    ''' spGetAgentAssetClassByAgentRow event class further down, even though the two names overlap.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Class _AgentAssetClassCalsavoRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The field is typed to _AgentAssetClassCalsavoRow. The similarly named
        ''' spGetAgentAssetClassByAgentRow cannot be read back through this class's Row property.
        ''' </summary>
        Private eventRow As DsProAgyBo._AgentAssetClassCalsavoRow
        Private eventAction As DataRowAction

        ''' <summary>
        ''' The constructor is Public, so code outside DsProAgyBo can build this event data with any
        ''' row and action, not only combinations that a real change would produce.
        ''' </summary>
        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New(ByVal row As DsProAgyBo._AgentAssetClassCalsavoRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            ' The action argument is stored without range checking. A combined flag value is kept
            ' whole rather than reduced to one member.
            Me.eventAction = action
        End Sub

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Row() As DsProAgyBo._AgentAssetClassCalsavoRow
            Get
                ' Returning the stored field keeps Row consistent with the Action read from the
                ' same instance, since both were captured together in New.
                Return Me.eventRow
            End Get
        End Property

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' In a Select Case on Action, Case DataRowAction.Add matches only the exact value
                ' 16. A combined value like 18 (Add Or Change) would fall through to Case Else.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Change event data for _AgentOthCodeMapCalsavoRow. The state is fixed when the instance is built.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Class _AgentOthCodeMapCalsavoRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The field is written in one place only, the constructor. Leaving off the ReadOnly
        ''' modifier makes no difference to behaviour as long as that stays true.
        ''' </summary>
        Private eventRow As DsProAgyBo._AgentOthCodeMapCalsavoRow
        Private eventAction As DataRowAction

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New(ByVal row As DsProAgyBo._AgentOthCodeMapCalsavoRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            ' There is nothing between the assignments and End Sub, so the instance is complete as
            ' soon as these two fields are set.
            Me.eventAction = action
        End Sub

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Row() As DsProAgyBo._AgentOthCodeMapCalsavoRow
            Get
                ' The class does not override Equals, so two instances with the same Row and
                ' Action compare unequal. Compare the properties to spot a repeated notification.
                Return Me.eventRow
            End Get
        End Property

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' ToString is not overridden either. Writing an instance to a log shows only its
                ' type name, so log Action and Row explicitly.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Change event data for spGetAgentAssetClassByAgentRow. Only the action and row set at
    ''' construction are ever reported.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Class spGetAgentAssetClassByAgentRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The field has the same Private, constructor-only rule as the row fields of the other
        ''' event classes in this file. Its type ties it to spGetAgentAssetClassByAgentRow.
        ''' </summary>
        Private eventRow As DsProAgyBo.spGetAgentAssetClassByAgentRow
        Private eventAction As DataRowAction

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New(ByVal row As DsProAgyBo.spGetAgentAssetClassByAgentRow, ByVal action As DataRowAction)
            ' MyBase.New must come first in a VB constructor if it appears at all. The field
            ' assignments therefore follow it.
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Row() As DsProAgyBo.spGetAgentAssetClassByAgentRow
            Get
                ' Returns exactly the row reference stored by New; there is no cache or second
                ' source for this value.
                Return Me.eventRow
            End Get
        End Property

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' To act on either of two changes in one test, write (Action And
                ' (DataRowAction.Add Or DataRowAction.Change)) <> 0. It is True for Add (16) and
                ' Change (2), and False for Delete (1), since 18 And 1 = 0.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Change event data for _AgentBaseRateChartCalsavoRow. Its Row property is typed to that row
    ''' class, so handlers need no cast.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Class _AgentBaseRateChartCalsavoRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The row field is typed to _AgentBaseRateChartCalsavoRow. It stays Nothing only if New
        ''' was given Nothing.
        ''' </summary>
        Private eventRow As DsProAgyBo._AgentBaseRateChartCalsavoRow
        Private eventAction As DataRowAction

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New(ByVal row As DsProAgyBo._AgentBaseRateChartCalsavoRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            ' The constructor keeps the action value exactly as passed. Handlers see the same
            ' number the creator supplied.
            Me.eventAction = action
        End Sub

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Row() As DsProAgyBo._AgentBaseRateChartCalsavoRow
            Get
                ' Since Row is typed to the specific row class, a handler's For or With block over
                ' it needs no DirectCast.
                Return Me.eventRow
            End Get
        End Property

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' ChangeOriginal is 32 and ChangeCurrentAndOriginal is 64. A test for Change (2)
                ' alone is False for both, so include them explicitly if original-version changes
                ' matter.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Change event data for _AgentAttributeCalsavoRow, which is a different row type from
    ''' _AgentAttributeCodeCalsavoRow above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Class _AgentAttributeCalsavoRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The field is typed to _AgentAttributeCalsavoRow. The row type fixes which event data
        ''' class a handler must accept.
        ''' </summary>
        Private eventRow As DsProAgyBo._AgentAttributeCalsavoRow
        Private eventAction As DataRowAction

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New(ByVal row As DsProAgyBo._AgentAttributeCalsavoRow, ByVal action As DataRowAction)
            MyBase.New()
            ' No event is raised and no handler runs here. The constructor only captures data for
            ' whichever code raises the event.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Row() As DsProAgyBo._AgentAttributeCalsavoRow
            Get
                ' The getter is side-effect free, so a debugger watch or a repeated read leaves
                ' the instance unchanged.
                Return Me.eventRow
            End Get
        End Property

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Action is a value-type enum, so a handler that changes its local copy does not
                ' change what this property returns next time.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Change event data for sp_GetPaymentFileViewRow. Both members are read-only and set once.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Class sp_GetPaymentFileViewRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The field's type is sp_GetPaymentFileViewRow. That is separate from the
        ''' sp_GetPaymentViewRow held by the next class.
        ''' </summary>
        Private eventRow As DsProAgyBo.sp_GetPaymentFileViewRow
        Private eventAction As DataRowAction

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New(ByVal row As DsProAgyBo.sp_GetPaymentFileViewRow, ByVal action As DataRowAction)
            MyBase.New()
            ' Because New assigns both fields unconditionally, there is no partially built state
            ' in which Row is set but Action still holds its default.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Row() As DsProAgyBo.sp_GetPaymentFileViewRow
            Get
                ' Callers outside DsProAgyBo reach this through the full nested name,
                ' DsProAgyBo.sp_GetPaymentFileViewRowChangeEvent, then read Row.
                Return Me.eventRow
            End Get
        End Property

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Comparing with = works only for single flags. For Commit (8) that is fine, but a
                ' value such as 9 (Commit Or Delete) needs an And test.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Change event data for sp_GetPaymentViewRow. This is a separate type from the
    ''' sp_GetPaymentFileViewRow event class just above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Class sp_GetPaymentViewRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The field is Private, so only this class's own members can assign it, and only New does.
        ''' </summary>
        Private eventRow As DsProAgyBo.sp_GetPaymentViewRow
        Private eventAction As DataRowAction

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New(ByVal row As DsProAgyBo.sp_GetPaymentViewRow, ByVal action As DataRowAction)
            ' Calling MyBase.New() explicitly matches what VB would insert implicitly, so removing
            ' it would not change behaviour.
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Row() As DsProAgyBo.sp_GetPaymentViewRow
            Get
                ' The property has no setter. Handlers cannot replace the row this instance
                ' reports, whatever they do with it.
                Return Me.eventRow
            End Get
        End Property

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' DataRowAction.Nothing (0) is a legal argument. An instance built with it reports
                ' 0 here, and every And test against another flag gives 0.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Change event data for API_AgentInfoRow. The constructor stores its arguments unchecked.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Class API_AgentInfoRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The field's declared type is API_AgentInfoRow. Row therefore returns that type, or
        ''' Nothing if Nothing was passed in.
        ''' </summary>
        Private eventRow As DsProAgyBo.API_AgentInfoRow
        Private eventAction As DataRowAction

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New(ByVal row As DsProAgyBo.API_AgentInfoRow, ByVal action As DataRowAction)
            MyBase.New()
            ' The row is assigned before the action, but no code observes the instance between the
            ' two lines, so the order carries no meaning.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Row() As DsProAgyBo.API_AgentInfoRow
            Get
                ' Returning the field is the whole getter. Nothing is recomputed, so Row is cheap
                ' enough to read repeatedly inside a handler.
                Return Me.eventRow
            End Get
        End Property

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' GetHashCode is not overridden, so using instances as dictionary keys groups them
                ' by object identity, not by their Row and Action pair.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Change event data for _AgentLendingTaggingCalsavoRow, holding the row and its action with
    ''' read-only access.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Class _AgentLendingTaggingCalsavoRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The field is typed to _AgentLendingTaggingCalsavoRow. It is set once by New and read
        ''' only by Row.
        ''' </summary>
        Private eventRow As DsProAgyBo._AgentLendingTaggingCalsavoRow
        Private eventAction As DataRowAction

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New(ByVal row As DsProAgyBo._AgentLendingTaggingCalsavoRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            ' Storing the action without checks means an undefined enum value is accepted here and
            ' surfaces only when a handler inspects it.
            Me.eventAction = action
        End Sub

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Row() As DsProAgyBo._AgentLendingTaggingCalsavoRow
            Get
                ' The getter gives handlers the row exactly as the event creator passed it, with
                ' no filtering by Action.
                Return Me.eventRow
            End Get
        End Property

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' For Delete (1), Action And DataRowAction.Add (16) is 0. A handler that works
                ' only on added rows can use that test to ignore deletions.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Change event data for Lod_MainRow. The row and action cannot be altered through this class
    ''' after construction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Class Lod_MainRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The field is typed to Lod_MainRow and, being Private, is hidden from subclasses as well
        ''' as from outside callers.
        ''' </summary>
        Private eventRow As DsProAgyBo.Lod_MainRow
        Private eventAction As DataRowAction

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New(ByVal row As DsProAgyBo.Lod_MainRow, ByVal action As DataRowAction)
            MyBase.New()
            ' No second constructor exists, so a Lod_MainRowChangeEvent cannot be built without an
            ' explicit action value.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Row() As DsProAgyBo.Lod_MainRow
            Get
                ' As with the other Row getters, reading this never writes anything, so a handler
                ' can call it as often as it needs.
                Return Me.eventRow
            End Get
        End Property

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' The stored value is the only action reported. No history is kept, so a row
                ' changed twice produces two separate instances, each with its own Action.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Change event data for _AgentComCategoryCalsavoRow. Its Row property is typed to that row class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Class _AgentComCategoryCalsavoRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The field is typed to _AgentComCategoryCalsavoRow, which sets what New accepts and what
        ''' Row returns.
        ''' </summary>
        Private eventRow As DsProAgyBo._AgentComCategoryCalsavoRow
        Private eventAction As DataRowAction

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New(ByVal row As DsProAgyBo._AgentComCategoryCalsavoRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            ' The action is captured at construction. The instance keeps reporting this value even
            ' if the row changes again afterwards.
            Me.eventAction = action
        End Sub

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Row() As DsProAgyBo._AgentComCategoryCalsavoRow
            Get
                ' A Nothing row is passed through unchanged, so check Row IsNot Nothing before
                ' reading its members.
                Return Me.eventRow
            End Get
        End Property

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Add is 16 and Change is 2, so CInt(Action) > 8 is not a reliable Add test;
                ' values such as 32 also exceed 8. Use And tests on specific flags instead.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Change event data for Lod_CovenantsRow. It is distinct from the Lod_CovenantBreakdownRow and
    ''' Lod_CovenantsAdvisorRefMappingRow event classes that follow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Class Lod_CovenantsRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The field is typed to Lod_CovenantsRow, distinct from the row types held by the two
        ''' covenant classes below.
        ''' </summary>
        Private eventRow As DsProAgyBo.Lod_CovenantsRow
        Private eventAction As DataRowAction

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New(ByVal row As DsProAgyBo.Lod_CovenantsRow, ByVal action As DataRowAction)
            MyBase.New()
            ' Both arguments are taken as given. There is no default action and no fallback row if
            ' either is missing.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Row() As DsProAgyBo.Lod_CovenantsRow
            Get
                ' The getter and field share a type, so the reference returned is the one New
                ' stored, without any conversion.
                Return Me.eventRow
            End Get
        End Property

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' When Action is Commit (8), Action And DataRowAction.Rollback (4) is 0. Commit
                ' and rollback handling can therefore be told apart with simple bit tests.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Change event data for Lod_CovenantBreakdownRow. The row and action are set once and read
    ''' back unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Class Lod_CovenantBreakdownRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' This field is written by New only. No method here clears it, so the row stays referenced
        ''' for as long as the instance is.
        ''' </summary>
        Private eventRow As DsProAgyBo.Lod_CovenantBreakdownRow
        Private eventAction As DataRowAction

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New(ByVal row As DsProAgyBo.Lod_CovenantBreakdownRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            ' The assignment order matches the parameter order. Swapping the two lines would
            ' change nothing, because neither depends on the other.
            Me.eventAction = action
        End Sub

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Row() As DsProAgyBo.Lod_CovenantBreakdownRow
            Get
                ' Handlers of this event receive a Lod_CovenantBreakdownRow typed result, so
                ' member access on it is checked at compile time.
                Return Me.eventRow
            End Get
        End Property

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Action exposes the enum, not a string. Action.ToString() gives the member name,
                ' such as "Change" for 2, and a comma-joined list for combined flags.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Change event data for Lod_CovenantsAdvisorRefMappingRow. No check is made on either
    ''' constructor argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Class Lod_CovenantsAdvisorRefMappingRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The field is typed to Lod_CovenantsAdvisorRefMappingRow. It is Private and set only in
        ''' the constructor.
        ''' </summary>
        Private eventRow As DsProAgyBo.Lod_CovenantsAdvisorRefMappingRow
        Private eventAction As DataRowAction

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New(ByVal row As DsProAgyBo.Lod_CovenantsAdvisorRefMappingRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            ' After this line the instance is complete. No later initialisation step is needed
            ' before handing it to handlers.
            Me.eventAction = action
        End Sub

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Row() As DsProAgyBo.Lod_CovenantsAdvisorRefMappingRow
            Get
                ' The getter neither copies nor wraps the field; it returns the field's current
                ' value, which only New ever set.
                Return Me.eventRow
            End Get
        End Property

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' An undefined value such as 3 (Delete Or Change) is returned as 3. Both And
                ' DataRowAction.Delete and And DataRowAction.Change are nonzero for it.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Change event data for Lod_HORetentionContractCalsavoRow, holding the row and its action with
    ''' read-only access.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Class Lod_HORetentionContractCalsavoRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The field is typed to Lod_HORetentionContractCalsavoRow and is reachable from outside
        ''' only through Row.
        ''' </summary>
        Private eventRow As DsProAgyBo.Lod_HORetentionContractCalsavoRow
        Private eventAction As DataRowAction

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New(ByVal row As DsProAgyBo.Lod_HORetentionContractCalsavoRow, ByVal action As DataRowAction)
            MyBase.New()
            ' Since both assignments always run, an instance built with a valid row cannot later
            ' report Nothing for Row.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Row() As DsProAgyBo.Lod_HORetentionContractCalsavoRow
            Get
                ' Reading Row involves no state beyond this one field, so concurrent reads after
                ' construction see the value New wrote.
                Return Me.eventRow
            End Get
        End Property

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' ChangeCurrentAndOriginal (64) And DataRowAction.Change (2) is 0. A handler
                ' checking only Change misses it unless it tests 64 as well.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Change event data for _AgentCommChartCalsavoRow, which is a different type from
    ''' _AgentBaseRateChartCalsavoRow above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Class _AgentCommChartCalsavoRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The field is typed to _AgentCommChartCalsavoRow. It is distinct from
        ''' _AgentBaseRateChartCalsavoRow despite the similar shape of the two event classes.
        ''' </summary>
        Private eventRow As DsProAgyBo._AgentCommChartCalsavoRow
        Private eventAction As DataRowAction

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New(ByVal row As DsProAgyBo._AgentCommChartCalsavoRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            ' The stored action is whatever the caller passed, including combinations of flags,
            ' with no normalisation to a single member.
            Me.eventAction = action
        End Sub

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Row() As DsProAgyBo._AgentCommChartCalsavoRow
            Get
                ' Returning the field keeps Row stable: every handler invoked with this same
                ' instance sees the same row.
                Return Me.eventRow
            End Get
        End Property

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' CInt(Action) = 0 identifies DataRowAction.Nothing. It is the only value for
                ' which every flag test gives 0.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Change event data for _AgentMasterHstRow. Its fields are written only by the constructor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Class _AgentMasterHstRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The field is typed to _AgentMasterHstRow and is never reassigned after New.
        ''' </summary>
        Private eventRow As DsProAgyBo._AgentMasterHstRow
        Private eventAction As DataRowAction

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New(ByVal row As DsProAgyBo._AgentMasterHstRow, ByVal action As DataRowAction)
            MyBase.New()
            ' The row argument is not inspected, so building this object never reads the row's
            ' data and cannot fail on it.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Row() As DsProAgyBo._AgentMasterHstRow
            Get
                ' The property is ReadOnly, so code holding the instance can read the row but
                ' cannot swap in another one.
                Return Me.eventRow
            End Get
        End Property

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' For Add (16), Action And DataRowAction.Commit (8) is 0, since 16 And 8 share no
                ' bits. An added row is not reported as committed by this value.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Change event data for _AgentMasterSpecialCalsavoRow. Like every class in this file, it adds no
    ''' behaviour beyond storing and returning the row and action.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Class _AgentMasterSpecialCalsavoRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The field is typed to _AgentMasterSpecialCalsavoRow. Like the others in this file it is
        ''' Private and set only by New.
        ''' </summary>
        Private eventRow As DsProAgyBo._AgentMasterSpecialCalsavoRow
        Private eventAction As DataRowAction

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New(ByVal row As DsProAgyBo._AgentMasterSpecialCalsavoRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            ' With both fields set here, New ends, and no further members run during construction.
            Me.eventAction = action
        End Sub

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Row() As DsProAgyBo._AgentMasterSpecialCalsavoRow
            Get
                ' Handlers get the exact row passed to New, or Nothing if that was what the
                ' creator supplied.
                Return Me.eventRow
            End Get
        End Property

        <DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Returns the stored action. For multi-flag values, test each flag with And rather
                ' than relying on a single equality comparison.
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
End Namespace
