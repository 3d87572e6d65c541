' Defines one event-argument class per typed row class, each nested in the partial DsProGenBo data
' set. Each class pairs a row with a DataRowAction value describing a change to that row. Every
' class follows the same path: the constructor runs the EventArgs base constructor, stores both
' arguments in two private fields, and the read-only Row and Action properties return them. No
' state is shared between the classes or between instances, and no call order is needed beyond
' construction. The file options allow implicit narrowing conversions and late binding, while
' still requiring every variable to be declared.
Option Strict Off
Option Explicit On

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Event data for a change to one sp_CYSATIX_DailyPositionRow. It pairs the row with the
    ''' DataRowAction that describes the change. Edits made directly in this designer-generated file
    ''' are replaced when the data set is regenerated.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_CYSATIX_DailyPositionRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the row exactly as passed. The constructor does not test it for Nothing, so Row
        ''' returns Nothing whenever a caller supplied Nothing.
        ''' </summary>
        Private eventRow As sp_CYSATIX_DailyPositionRow
        
        ''' <summary>
        ''' DataRowAction is a Flags enum, so a combined value is kept as it is. For example, Change
        ''' Or Commit is stored as 2 Or 8 = 10.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger treat this constructor and the properties below
        ''' as non-user code. Under Just My Code, stepping passes over them instead of stopping
        ''' inside.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_CYSATIX_DailyPositionRow, ByVal action As Global.System.Data.DataRowAction)
            ' Runs the parameterless EventArgs constructor before either field is assigned.
            ' EventArgs adds no data that these classes rely on.
            MyBase.New
            ' Nothing else in the class reassigns this field, so Row reports this value for the
            ' life of the instance.
            Me.eventRow = row
            ' Under Option Strict Off an Integer converts implicitly to the enum. A call such as
            ' New(row, 16) therefore stores DataRowAction.Add.
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The getter only returns the field and never touches column data. It cannot raise a
        ''' row-state error, even for a deleted or detached row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_CYSATIX_DailyPositionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' A handler that finds Delete here should not read current column values from Row, because
        ''' DataRow throws when asked for the current version of a deleted row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' The enum value comes back unchanged; this getter does no mapping or range check.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for a change to one sp_RENNOTIA_DailyTransactionRow. The row and action are fixed
    ''' at construction; there is no setter for either.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_RENNOTIA_DailyTransactionRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed parameter blocks other row types at compile time. With Option Strict Off,
        ''' however, an Object argument compiles, and a wrong type then fails with an
        ''' InvalidCastException at run time.
        ''' </summary>
        Private eventRow As sp_RENNOTIA_DailyTransactionRow
        
        ''' <summary>
        ''' The action is a value type, so this field holds its own copy of the enum passed to the
        ''' constructor.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' This is the only constructor, with no parameterless overload. Every instance is
        ''' therefore built with both a row argument and an action argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_RENNOTIA_DailyTransactionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' No check ties the row to a particular table. Any sp_RENNOTIA_DailyTransactionRow,
            ' attached or detached, is accepted.
            Me.eventRow = row
            ' Neither assignment reads the other field, so swapping their order would not change
            ' the result.
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' A handler that needs a different row must create a new event object, because this
        ''' property has no setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_RENNOTIA_DailyTransactionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Equals and GetHashCode are not overridden. Two instances built from the same row and
        ''' action therefore compare unequal by reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Reads only the private field, so repeated calls return the same value.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for a change to one sp_BBG_ZALRORENTranBndEqtCisRow. It has the same shape as the
    ''' other row change event classes here, so a handler written for one carries over by changing
    ''' the row type.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_BBG_ZALRORENTranBndEqtCisRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed on sp_BBG_ZALRORENTranBndEqtCisRow, so Row needs no cast in a handler.
        ''' </summary>
        Private eventRow As sp_BBG_ZALRORENTranBndEqtCisRow
        
        ''' <summary>
        ''' Set once by the constructor below and never changed afterwards.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Neither argument is validated. Any row, including Nothing, and any DataRowAction value,
        ''' including undefined numeric ones, is accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_BBG_ZALRORENTranBndEqtCisRow, ByVal action As Global.System.Data.DataRowAction)
            ' Chains to EventArgs before storing state, as each constructor in this file does.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row reference held by the event. Edits a handler makes through it act on
        ''' that row object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_BBG_ZALRORENTranBndEqtCisRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action describes the change the event reports. For example, Rollback (value 4) reports
        ''' that pending edits to the row were discarded.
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
    ''' Event data for a change to one sp_BBG_ZALRORENTranCisRow. Each row type has its own event class,
    ''' so handlers get the typed row without casting.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_BBG_ZALRORENTranCisRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Private field, reachable from outside only through the read-only Row property.
        ''' </summary>
        Private eventRow As sp_BBG_ZALRORENTranCisRow
        
        ''' <summary>
        ''' Because this field has no public setter, a handler cannot alter the reported action for
        ''' later handlers that share the same instance.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Parameters are stored in order: the row first, then the action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_BBG_ZALRORENTranCisRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Handlers can read typed columns on the returned row directly, without converting from
        ''' DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_BBG_ZALRORENTranCisRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The property is ReadOnly. Code that assigns to Action does not compile, even under
        ''' Option Strict Off.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the enum default of DataRowAction.Nothing (0) only if a caller passed
                ' that value, because the constructor always assigns the field.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for a change to one _RadarAuditTrnRow. The leading underscore is part of the type
    ''' name, so the row class and this class must keep matching names.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class _RadarAuditTrnRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed on _RadarAuditTrnRow, so the constructor rejects any other typed row class at
        ''' compile time.
        ''' </summary>
        Private eventRow As _RadarAuditTrnRow
        
        ''' <summary>
        ''' Holds the action passed in; the class does not look at it or act on it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The row and the action are both required. With no parameterless constructor, a caller
        ''' cannot build the event first and fill it in later.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _RadarAuditTrnRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Once this line runs, the instance is complete; no other member writes to either
            ' field.
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row the event was built with. The getter is cheap enough to call repeatedly
        ''' inside a handler.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _RadarAuditTrnRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' A handler can branch on this value, for example treating Add (16) and Change (2)
        ''' differently.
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
    ''' Event data for a change to one spRollTBRow. Like the other event classes in this file, it
    ''' carries exactly two values: the row and its DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spRollTBRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The constructor accepts Nothing for this field; handlers that dereference Row should
        ''' allow for that case.
        ''' </summary>
        Private eventRow As spRollTBRow
        
        ''' <summary>
        ''' Fixed when the instance is constructed; there is no setter to change it later.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' GeneratedCode marks this member as tool output. Code analysis tools can use that mark to
        ''' leave it out of their checks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spRollTBRow, ByVal action As Global.System.Data.DataRowAction)
            ' No other base constructor exists on EventArgs, so this parameterless call is the
            ' only possible chain.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed result lets a handler read spRollTBRow columns without a cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As spRollTBRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The value is passed through untouched from the constructor argument.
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
    ''' Event data for a change to one sp_UpdateRatingStageFrmBPAMStaticRow. The constructor records
    ''' the row and the action, and the two read-only properties give them back.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_UpdateRatingStageFrmBPAMStaticRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Only the constructor sets this field, and Row is its only reader.
        ''' </summary>
        Private eventRow As sp_UpdateRatingStageFrmBPAMStaticRow
        
        ''' <summary>
        ''' A combined flags value such as Change Or ChangeOriginal (2 Or 32 = 34) is stored without
        ''' being split into its parts.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Accepts the arguments without any check that the row belongs to a table or that the
        ''' action is a defined value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_UpdateRatingStageFrmBPAMStaticRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored row directly. No lookup in any table takes place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_UpdateRatingStageFrmBPAMStaticRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The getter has no side effects, so reading Action before or after Row gives the same
        ''' result.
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
    ''' Event data for a change to one sp_UpdateBNDStagePdfHstRow. Its two fields are private and
    ''' are assigned only inside its constructor.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_UpdateBNDStagePdfHstRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed field, so Row can return it with no conversion step.
        ''' </summary>
        Private eventRow As sp_UpdateBNDStagePdfHstRow
        
        ''' <summary>
        ''' Enum field. Under Option Strict Off, a constructor argument of Integer 1 is stored as
        ''' Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Both parameters are passed ByVal. Reassigning the caller's variables afterwards does not
        ''' change what this event holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_UpdateBNDStagePdfHstRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Read-only property over the private field set by the constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_UpdateBNDStagePdfHstRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Reports the action passed to the constructor, with no interpretation added here.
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
    ''' Event data for a change to one pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow. The long
    ''' type name must match the row class exactly, because the constructor and Row are typed on it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed on pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow, so handlers read its typed
        ''' columns from Row directly.
        ''' </summary>
        Private eventRow As pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow
        
        ''' <summary>
        ''' Stored unchanged, whether or not the value is a defined DataRowAction member.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Both arguments are required, and the constructor assigns each to its field without
        ''' checks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns Nothing if the event was built with Nothing as the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Only this class writes the value it returns, so the getter cannot report anything other
        ''' than the constructor argument.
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
    ''' Event data for a change to one sp_EodPriceCheckUTFRow. It holds the row and the
    ''' DataRowAction and exposes both through read-only properties.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_EodPriceCheckUTFRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Set from the constructor's row argument and not reassigned anywhere in the class.
        ''' </summary>
        Private eventRow As sp_EodPriceCheckUTFRow
        
        ''' <summary>
        ''' Holds a value-type copy of the action argument.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The constructor stores whatever it receives. A Nothing row or an undefined action such
        ''' as 3 (Delete Or Change) raises no error here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_EodPriceCheckUTFRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The getter performs no state or version check on the returned row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_EodPriceCheckUTFRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Handlers that compare this with a single flag using = miss combined values. Testing with
        ''' And works for flag combinations.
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
    ''' Event data for a change to one sp_ClientViewTransRow, shaped like the other event classes in
    ''' this file.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_ClientViewTransRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Private storage for the row that Row returns.
        ''' </summary>
        Private eventRow As sp_ClientViewTransRow
        
        ''' <summary>
        ''' Private storage for the action that Action returns.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' With Option Strict Off, a late-bound Object passed as the row compiles. A mismatched
        ''' type is caught only by the run-time cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_ClientViewTransRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Repeated reads return the same stored row; nothing here recomputes it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_ClientViewTransRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' No setter is declared, so once the object is built, the reported action stays fixed.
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
    ''' Event data for a change to one aaServiceViewRow, holding the row and its DataRowAction for
    ''' read-only access.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaServiceViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Assigned once in the constructor; Nothing is accepted.
        ''' </summary>
        Private eventRow As aaServiceViewRow
        
        ''' <summary>
        ''' Enum field written once in the constructor.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' There is no overload without an action, so the caller must always state which change
        ''' occurred.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaServiceViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the typed row, letting handlers read aaServiceViewRow columns directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaServiceViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The value is returned unchanged. ChangeCurrentAndOriginal, for example, comes back as
        ''' 64.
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
    ''' Event data for a change to one LorvoVexPositionTrnRow. The action is kept apart from the row,
    ''' so it stays valid even after the row leaves its table.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class LorvoVexPositionTrnRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed on LorvoVexPositionTrnRow. Other row classes are rejected at compile time when the
        ''' argument's static type is known.
        ''' </summary>
        Private eventRow As LorvoVexPositionTrnRow
        
        ''' <summary>
        ''' Written by the constructor and read by the Action property.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Neither argument is checked, so callers are responsible for passing a meaningful pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As LorvoVexPositionTrnRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row reference that was stored at construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As LorvoVexPositionTrnRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored value as it was given; the getter applies no default or normalising
        ''' step.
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
    ''' Event data for a change to one LorvoVexPositionMstHstRow. Only the constructor writes either
    ''' field.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class LorvoVexPositionMstHstRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Handlers see this value through Row; the field itself is private.
        ''' </summary>
        Private eventRow As LorvoVexPositionMstHstRow
        
        ''' <summary>
        ''' Holds an enum value. Because it is a value type, it can never be Nothing; unset, it
        ''' would read as 0, but the constructor always sets it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The row comes first and the action second, matching every other event constructor in
        ''' this file.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As LorvoVexPositionMstHstRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Gives handlers the LorvoVexPositionMstHstRow with its typed columns, with no cast
        ''' needed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As LorvoVexPositionMstHstRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored action; the getter has no side effects.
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
    ''' Event data for a change to one pGetCurrentEquityHoldingByFIFORow. It stores the row and the
    ''' DataRowAction once and exposes both through getters only.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pGetCurrentEquityHoldingByFIFORowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed row passed to the constructor. It can be Nothing, because the constructor does
        ''' not check.
        ''' </summary>
        Private eventRow As pGetCurrentEquityHoldingByFIFORow
        
        ''' <summary>
        ''' The action passed to the constructor, kept unchanged.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' No validation takes place. An undefined numeric action, such as 128, is accepted under
        ''' Option Strict Off.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pGetCurrentEquityHoldingByFIFORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Read-only, so this event cannot be used to swap the row seen by other handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pGetCurrentEquityHoldingByFIFORow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Handlers should test flags with And when a combined value may have been passed, since =
        ''' matches only the exact value.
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
    ''' Event data for a change to one sp_AccountMovementRow, pairing the row with its
    ''' DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_AccountMovementRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Assigned in the constructor and never reassigned.
        ''' </summary>
        Private eventRow As sp_AccountMovementRow
        
        ''' <summary>
        ''' Assigned in the constructor and never reassigned.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Accepts any sp_AccountMovementRow, including Nothing, together with any action value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_AccountMovementRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row directly, with no check on its RowState.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_AccountMovementRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Equals is not overridden. Comparing two events tests reference identity, not whether Row
        ''' and Action match.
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
    ''' Event data for a change to one sp_AccountViewListingRow. The row and action stay fixed for
    ''' the lifetime of the instance.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_AccountViewListingRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed storage returned as is by Row.
        ''' </summary>
        Private eventRow As sp_AccountViewListingRow
        
        ''' <summary>
        ''' Enum storage returned as is by Action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Runs the EventArgs base constructor, then copies both arguments into fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_AccountViewListingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Because the getter is trivial, it can be called any number of times in a handler without
        ''' cost.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_AccountViewListingRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' For example, when the event was built with Commit, this returns 8.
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
    ''' Event data for a change to one sp_ClientViewListingRow, with the same two read-only members
    ''' as the other event classes in this file.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_ClientViewListingRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Private row field. Row is its only reader and the constructor is its only writer.
        ''' </summary>
        Private eventRow As sp_ClientViewListingRow
        
        ''' <summary>
        ''' Private action field. Action is its only reader and the constructor is its only writer.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the arguments without validation, so Nothing and undefined action values pass
        ''' through to the properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_ClientViewListingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row stored at construction, or Nothing if Nothing was passed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_ClientViewListingRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Reports the change kind exactly as supplied.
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
    ''' Event data for a change to one pLorvoVexPositionTrnCountTranByVoucherIDRow. The row type fixes
    ''' which columns a handler can read.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed on pLorvoVexPositionTrnCountTranByVoucherIDRow, so Row needs no cast.
        ''' </summary>
        Private eventRow As pLorvoVexPositionTrnCountTranByVoucherIDRow
        
        ''' <summary>
        ''' Stored unchanged from the constructor argument.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Like every constructor in this file, it takes exactly the row and the action and does no
        ''' validation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexPositionTrnCountTranByVoucherIDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the typed row. Columns belonging to other row classes are not reachable through
        ''' it without a cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexPositionTrnCountTranByVoucherIDRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Read-only property; no member of this class changes the value after construction.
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
    ''' Event data for a change to one sp_SELDALIXGenerateTrnClientAvailableHoldingRow. Renaming the
    ''' row class requires renaming this type and its members together.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Kept as passed, so Row may return Nothing.
        ''' </summary>
        Private eventRow As sp_SELDALIXGenerateTrnClientAvailableHoldingRow
        
        ''' <summary>
        ''' A combined flags value stays combined. For example, Delete Or Commit is stored as 1 Or 8
        ''' = 9.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The row and action are required together; no overload supplies a default for either.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_SELDALIXGenerateTrnClientAvailableHoldingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row with no state check, so a handler must check RowState itself before
        ''' reading the current version of a deleted row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_SELDALIXGenerateTrnClientAvailableHoldingRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Handlers checking for a single change kind should use And when a flag combination may
        ''' have been passed.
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
    ''' Event data for a change to one sp_SELDALIXGenerateTrnClientHoldingEODRow. The action is
    ''' stored unchanged, so a caller can pass any enum value.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed field for the row; it is written only inside this class's constructor.
        ''' </summary>
        Private eventRow As sp_SELDALIXGenerateTrnClientHoldingEODRow
        
        ''' <summary>
        ''' Holds the action; no member of this class changes it after construction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Both values are stored without checks, so a Nothing row reaches handlers unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_SELDALIXGenerateTrnClientHoldingEODRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored row; the getter has no side effects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_SELDALIXGenerateTrnClientHoldingEODRow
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
    ''' Event data for a change to one sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow.
    ''' The long name has to match the row class exactly, because the constructor and Row are typed
    ''' on it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Private row field, set once in the constructor. It can hold Nothing.
        ''' </summary>
        Private eventRow As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow
        
        ''' <summary>
        ''' Private action field, set once in the constructor.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Under Option Strict Off, an Integer argument such as 2 converts implicitly and is stored
        ''' as DataRowAction.Change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored row, with no table or state lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Equals is not overridden, so instances compare by reference even when both their values
        ''' match.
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
    ''' Event data for a change to one FENNODEX_AIMS_NAVRow. Row and Action are read-only, and only
    ''' the constructor sets their fields.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class FENNODEX_AIMS_NAVRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the row argument; Nothing passes without error.
        ''' </summary>
        Private eventRow As FENNODEX_AIMS_NAVRow
        
        ''' <summary>
        ''' Holds the action argument as a value-type copy.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Takes the row and the action, with no defaults and no validation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As FENNODEX_AIMS_NAVRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Gives typed access to the FENNODEX_AIMS_NAVRow columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As FENNODEX_AIMS_NAVRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' For an event built with Add, this returns 16.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class FENNODEX_AIMS_TSCFRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The class is declared Partial, so other declarations of it may add members. Within this
        ''' declaration, only the constructor assigns this field.
        ''' </summary>
        Private eventRow As FENNODEX_AIMS_TSCFRow
        
        ''' <summary>
        ''' The class is Partial, so this field is only known to be written once when no other part
        ''' of the class assigns it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Accepts any FENNODEX_AIMS_TSCFRow, including Nothing, and any action value, without
        ''' checks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As FENNODEX_AIMS_TSCFRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored row directly; reading it never touches column values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As FENNODEX_AIMS_TSCFRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored action; handlers should test with And if a combined flags value may
        ''' have been passed.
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
