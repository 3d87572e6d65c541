Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOCommon
        
        ''' <summary>
        ''' Signature for handlers that receive an aaDORDAVIOCityCalsavoRowChangeEvent. The sender
        ''' is typed Object, so a handler must cast it before using its members. Under Option Strict
        ''' Off, a late-bound call on sender still compiles and fails only at run time if the member
        ''' is missing.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOCityCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOCityCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature paired with aaDORDAVIOCommonHolidayCalsavoRowChangeEvent. The second
        ''' parameter fixes which argument type a handler can accept.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOCommonHolidayCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOCommonHolidayCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for company row notifications. A method whose second parameter is
        ''' aaDORDAVIOCompanyCalsavoRowChangeEvent binds directly. A method declared with (Object,
        ''' EventArgs) also binds through relaxed delegate conversion, because that argument class
        ''' inherits EventArgs, but it must cast e to reach Row or Action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOCompanyCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOCompanyCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature paired with aaDORDAVIOCountryCalsavoRowChangeEvent. It is not
        ''' interchangeable with the other delegates here, because the argument types are unrelated
        ''' classes even where their shape matches.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOCountryCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOCountryCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for currency row notifications. Its e parameter exposes Row as
        ''' aaDORDAVIOCurrencyCalsavoRow, with no cast needed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOCurrencyCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOCurrencyCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature paired with aaDORDAVIODataTypeCalsavoRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIODataTypeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIODataTypeCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for exchange row notifications. An instance of this delegate type
        ''' cannot be assigned to a variable of another delegate type in this class without wrapping
        ''' it in a new delegate.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOExchangeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOExchangeCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature paired with aaDORDAVIOHolidayCalsavoRowChangeEvent. It is distinct
        ''' from the CommonHoliday and SecurityHoliday handlers, even though the names overlap.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOHolidayCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOHolidayCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for language row notifications, carrying
        ''' aaDORDAVIOLanguageCalsavoRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOLanguageCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOLanguageCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for aaDORDAVIOSectorInternalCalsavoRowChangeEvent. It has the same
        ''' sender-plus-arguments shape as every other delegate declared here.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOSectorInternalCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOSectorInternalCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for aaDORDAVIOSectorKLSECalsavoRowChangeEvent. It cannot be attached
        ''' where the SectorInternal handler is expected.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOSectorKLSECalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOSectorKLSECalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for security-holiday row notifications.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOSecurityHolidayCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOSecurityHolidayCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature paired with aaDORDAVIOStateCalsavoRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOStateCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOStateCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for API_CurrencyRowChangeEvent. This is a separate type from the
        ''' currency handler above, so the two cannot be mixed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub API_CurrencyRowChangeEventHandler(ByVal sender As Object, ByVal e As API_CurrencyRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature paired with paaDORDAVIOCurrencyCalsavoLookUpRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaDORDAVIOCurrencyCalsavoLookUpRowChangeEventHandler(ByVal sender As Object, ByVal e As paaDORDAVIOCurrencyCalsavoLookUpRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature paired with pDynamicLookUpRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pDynamicLookUpRowChangeEventHandler(ByVal sender As Object, ByVal e As pDynamicLookUpRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature paired with pExecQueryRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pExecQueryRowChangeEventHandler(ByVal sender As Object, ByVal e As pExecQueryRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature paired with spGetRSPDataRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetRSPDataRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetRSPDataRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature paired with StockViewDropListRowChangeEvent, the last of the delegates
        ''' declared in this class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub StockViewDropListRowChangeEventHandler(ByVal sender As Object, ByVal e As StockViewDropListRowChangeEvent)
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOCompanyCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Row that the event reports. It is set once in the constructor and read back through
            ''' Row. Apart from eventAction the class holds no other state, so one instance
            ''' describes exactly one row and one action.
            ''' </summary>
            Private eventRow As aaDORDAVIOCompanyCalsavoRow
            
            ''' <summary>
            ''' DataRowAction is a flags enumeration from System.Data, so this field may hold a
            ''' combined value. It is stored without validation: any value the raiser passes, even
            ''' one outside the named members, comes back unchanged from Action.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Captures the row and the action in one step. There is no parameterless constructor
            ''' and no setter, so the pair cannot change after creation, and every handler given the
            ''' same instance sees the same values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOCompanyCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                ' Runs the parameterless EventArgs constructor before the fields are assigned.
                ' EventArgs carries no data of its own, so all event content lives in the two
                ' private fields.
                MyBase.New
                ' There is no null check: Nothing is accepted here and Row then returns Nothing.
                ' Handlers that dereference Row must be able to rule that out.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Typed as aaDORDAVIOCompanyCalsavoRow, so handlers reach its members without a cast,
            ''' unlike the Object-typed sender of the matching delegate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOCompanyCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Flag test example: with Delete = 1, Change = 2 and Add = 16, the test (Action And
            ''' DataRowAction.Change) &lt;&gt; 0 is False for Add, because 16 And 2 = 0. Handlers
            ''' should test for the specific member they care about.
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
        Public Class aaDORDAVIOCurrencyCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Same two-field shape as the other argument classes here: the currency row and the
            ''' action applied to it, both fixed once construction finishes.
            ''' </summary>
            Private eventRow As aaDORDAVIOCurrencyCalsavoRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Takes the row first and the action second. Swapping them does not compile because
            ''' the parameter types differ, which keeps callers from mixing them up.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOCurrencyCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Assigned before eventAction. The order has no effect, since neither assignment
                ' reads the other field and nothing else runs between them.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOCurrencyCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Read-only and backed by eventAction. Repeated reads always yield the value given to
            ''' the constructor, because no member of this class writes the field afterwards.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Example: ChangeCurrentAndOriginal is 64 and Change is 2, so 64 And 2 = 0. A
                    ' handler that tests only the Change bit would skip rows whose current and
                    ' original versions were both replaced.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOExchangeCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the exchange row for one notification. The field is private and written only
            ''' in the constructor below.
            ''' </summary>
            Private eventRow As aaDORDAVIOExchangeCalsavoRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Handlers created from aaDORDAVIOExchangeCalsavoRowChangeEventHandler receive this
            ''' object as e. The constructor is public, so any code can build one and raise it with
            ''' an arbitrary row and action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOExchangeCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOExchangeCalsavoRow
                Get
                    ' Returns the stored reference directly, with no lookup or fallback, so the
                    ' result is exactly what the constructor received.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Values such as Commit (8) and Rollback (4) describe accepting or rejecting
                    ' pending edits rather than editing data. Code that reacts only to data edits
                    ' should check for them explicitly.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOLanguageCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Language row carried by this argument object. It is paired with eventAction below
            ''' and never replaced after construction.
            ''' </summary>
            Private eventRow As aaDORDAVIOLanguageCalsavoRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Both parameters are passed ByVal. For the enum this copies the number, so later
            ''' changes to the caller's variable do not reach eventAction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOLanguageCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOLanguageCalsavoRow
                Get
                    ' Gives handlers the typed row. Because no setter exists, a handler cannot
                    ' swap the row for the handlers that run after it.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' An Action of Nothing (0) has no bits set, so every flag test against it
                    ' returns False. Handlers should treat it as its own case.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOSectorInternalCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Sector-internal row for this notification. It has the same layout as the other
            ''' argument classes in this file, so code that reads one can be adapted to another by
            ''' changing only the row type.
            ''' </summary>
            Private eventRow As aaDORDAVIOSectorInternalCalsavoRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Public constructor. The row type is checked at compile time, but its contents and
            ''' state are not inspected here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOSectorInternalCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOSectorInternalCalsavoRow
                Get
                    ' Returns exactly the row passed to the constructor, or Nothing if that is
                    ' what was given.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Combined flags are returned as stored. For example, Delete Or Change gives 1
                    ' Or 2 = 3, and Action = DataRowAction.Change is then False while (Action And
                    ' DataRowAction.Change) <> 0 is True.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOSectorKLSECalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Row reported for a SectorKLSE change. This is a different type from the
            ''' SectorInternal row above, so the two argument classes are not interchangeable.
            ''' </summary>
            Private eventRow As aaDORDAVIOSectorKLSECalsavoRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Accepts any DataRowAction value. An integer cast to the enum, such as 5, is kept as
            ''' is, and a flag test then finds both Delete (5 And 1 = 1) and Rollback (5 And 4 = 4)
            ''' set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOSectorKLSECalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOSectorKLSECalsavoRow
                Get
                    ' Read-only typed view of eventRow. It is the only way code outside the class
                    ' can reach the field.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the stored action unchanged. The class never derives or adjusts it
                    ' from the row's own state.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOSecurityHolidayCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Security-holiday row that the event describes. It is private, so subclasses or
            ''' outside code cannot alter it after construction.
            ''' </summary>
            Private eventRow As aaDORDAVIOSecurityHolidayCalsavoRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores both arguments and does nothing else. It raises no event itself, so the
            ''' raising code decides when and to whom this object is delivered.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOSecurityHolidayCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOSecurityHolidayCalsavoRow
                Get
                    ' Typed access to the security-holiday row. The value is fixed for the
                    ' object's lifetime.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Pairs with Row so a handler can decide how to treat that row. Checking
                    ' Action before reading column values lets a handler skip rows whose action it
                    ' does not handle.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOStateCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' State row for this notification. It is set only through the constructor.
            ''' </summary>
            Private eventRow As aaDORDAVIOStateCalsavoRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Fields are assigned in the same order as the parameters. No validation happens, so
            ''' Nothing or an unnamed action value passes straight through.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOStateCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOStateCalsavoRow
                Get
                    ' Returns the state row exactly as supplied.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Flag example: an Action of Change Or Commit gives 2 Or 8 = 10. The test 10 =
                    ' DataRowAction.Change is False, but (10 And 2) <> 0 is True.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class API_CurrencyRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Row of the API_Currency kind. This class is unrelated to
            ''' aaDORDAVIOCurrencyCalsavoRowChangeEvent despite the similar subject, so handlers for
            ''' one cannot receive the other.
            ''' </summary>
            Private eventRow As API_CurrencyRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Constructor with the same contract as its siblings: both values are stored, neither
            ''' is checked, and neither can change afterwards.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As API_CurrencyRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As API_CurrencyRow
                Get
                    ' Returns the API_Currency row held since construction.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Read-only. Two handlers given the same instance always read the same action,
                    ' because the class has no path to change it.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class paaDORDAVIOCurrencyCalsavoLookUpRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Lookup row carried by this argument object. It is kept together with the action in
            ''' one immutable pair.
            ''' </summary>
            Private eventRow As paaDORDAVIOCurrencyCalsavoLookUpRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Builds the pair that paaDORDAVIOCurrencyCalsavoLookUpRowChangeEventHandler delivers
            ''' as e.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As paaDORDAVIOCurrencyCalsavoLookUpRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As paaDORDAVIOCurrencyCalsavoLookUpRow
                Get
                    ' Returns the lookup row passed in, without touching or refreshing it.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' The action is not derived from the row. If the raiser passes a value that
                    ' disagrees with what happened to the row, handlers see that value as is.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pDynamicLookUpRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' pDynamicLookUp row for this event. It has the same two-field pattern as every
            ''' argument class in this file.
            ''' </summary>
            Private eventRow As pDynamicLookUpRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Takes the row and action together, so there is no moment when one is set and the
            ''' other is still the default.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pDynamicLookUpRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pDynamicLookUpRow
                Get
                    ' Typed Row accessor. Its return type is pDynamicLookUpRow, so no cast is
                    ' needed in handlers.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the action exactly as stored. An Add (16) notification never reports
                    ' Change (2) unless the raiser combined them, giving 18.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pExecQueryRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' pExecQuery row for this notification. The field is assigned only in the constructor.
            ''' </summary>
            Private eventRow As pExecQueryRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Constructor used by whatever raises pExecQueryRowChangeEventHandler. It stores its
            ''' two arguments and returns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pExecQueryRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pExecQueryRow
                Get
                    ' Returns the row exactly as stored, with no state checks on it.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Read-only action accessor. Since eventAction is a value-type field, the
                    ' caller receives its own copy, and changing that copy does not affect this
                    ' object.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spGetRSPDataRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' spGetRSPData row reported by this event. It is fixed after construction.
            ''' </summary>
            Private eventRow As spGetRSPDataRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the row and action for spGetRSPDataRowChangeEventHandler. Nothing here checks
            ''' that the two are consistent with each other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spGetRSPDataRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spGetRSPDataRow
                Get
                    ' Returns the row given to the constructor, which may be Nothing if the raiser
                    ' passed Nothing.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Compare against a specific member where possible. For example,
                    ' ChangeOriginal is 32, so 32 And DataRowAction.Change = 0 and a Change-only
                    ' test ignores it.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class StockViewDropListRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' StockViewDropList row carried by this argument object. It is the last of the
            ''' argument classes in this class.
            ''' </summary>
            Private eventRow As StockViewDropListRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Same contract as the other constructors here: the row and action are captured as
            ''' given, without checks, and cannot be reassigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As StockViewDropListRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As StockViewDropListRow
                Get
                    ' Typed access to the StockViewDropList row for handlers.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the stored action. Because the enum is a flags type, a raiser may
                    ' pass combined bits, and handlers should test them accordingly.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
    End Class
End Namespace
