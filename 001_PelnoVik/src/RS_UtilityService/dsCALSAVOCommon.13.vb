' Declares, inside the partial typed DataSet dsCALSAVOCommon, a set of handler delegate types, one
' per row type named, and EventArgs subclasses that pair a typed row with the DataRowAction that
' occurred. Each delegate takes a sender and the argument class of the same name prefix, so a
' handler bound to one delegate receives that row type with its columns typed. Every argument
' class gets its state only through its two-parameter constructor, which stores the row and the
' action in private fields. The read-only Row and Action properties then return those same values,
' and no member here writes the fields afterwards. None of the code here raises the events or
' touches the DataSet's tables.
Option Strict On
Option Explicit On


Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOCommon
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' Every handler delegate follows the sender/e pattern with sender typed Object; under
        ''' Option Strict On a handler that needs the source object must convert it explicitly with
        ''' CType or DirectCast.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOLanguageCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOLanguageCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Visual Basic's relaxed delegate conversion lets AddressOf bind a Sub whose second
        ''' parameter is declared as EventArgs, so one general handler can serve several of these
        ''' delegates, though it then sees no typed Row.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOStateCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOStateCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' This row type is distinct from those of aaDORDAVIOCurrencyCalsavo and API_Currency. A handler
        ''' written for one of the three currency events cannot take the typed argument of the
        ''' others, since their argument types are unrelated.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaDORDAVIOCurrencyCalsavoLookUpRowChangeEventHandler(ByVal sender As Object, ByVal e As paaDORDAVIOCurrencyCalsavoLookUpRowChangeEvent)
        
        ''' <summary>
        ''' Declared inside dsCALSAVOCommon, this delegate is named from outside as
        ''' dsCALSAVOCommon.pDynamicLookUpRowChangeEventHandler; the same outer-name rule holds for
        ''' every delegate and argument class in this file.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pDynamicLookUpRowChangeEventHandler(ByVal sender As Object, ByVal e As pDynamicLookUpRowChangeEvent)
        
        ''' <summary>
        ''' Sector changes come through two separate events, this one and aaDORDAVIOSectorInternalCalsavo,
        ''' each with its own row type. Code that must react to any sector change needs a handler on
        ''' both.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOSectorKLSECalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOSectorKLSECalsavoRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOCurrencyCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOCurrencyCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Delegates are multicast: handlers combined on one event run in the order they were
        ''' added, and an exception thrown by one stops the ones after it from running.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pExecQueryRowChangeEventHandler(ByVal sender As Object, ByVal e As pExecQueryRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOExchangeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOExchangeCalsavoRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOSectorInternalCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOSectorInternalCalsavoRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub API_CurrencyRowChangeEventHandler(ByVal sender As Object, ByVal e As API_CurrencyRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetRSPDataRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetRSPDataRowChangeEvent)
        
        ''' <summary>
        ''' Holiday rows arrive through three distinct events: this one, aaDORDAVIOHolidayCalsavo and
        ''' aaDORDAVIOCommonHolidayCalsavo. Subscribing to one does not report changes made through the other
        ''' two.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOSecurityHolidayCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOSecurityHolidayCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Invoking a variable of this delegate type that holds Nothing throws
        ''' NullReferenceException, so direct calls need a Nothing check, whereas RaiseEvent on a
        ''' declared event already does nothing when no handler is attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub StockViewDropListRowChangeEventHandler(ByVal sender As Object, ByVal e As StockViewDropListRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOCityCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOCityCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' A handler attached with AddHandler is detached with RemoveHandler naming the same
        ''' method; removing a method that was never added leaves the invocation list unchanged and
        ''' raises no error.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOCompanyCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOCompanyCalsavoRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOCountryCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOCountryCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' A Sub(sender, e) lambda assigned to this type infers e as
        ''' aaDORDAVIOHolidayCalsavoRowChangeEvent, but RemoveHandler with a second, identical
        ''' lambda does not detach the first, since each lambda becomes a distinct delegate; keep
        ''' the delegate in a variable to remove it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOHolidayCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOHolidayCalsavoRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIODataTypeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIODataTypeCalsavoRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOCommonHolidayCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOCommonHolidayCalsavoRowChangeEvent)
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOLanguageCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Written only by the constructor and read only through Row; the field is not declared
            ''' ReadOnly, so the fixed-after-construction behaviour holds only while no other member
            ''' assigns it.
            ''' </summary>
            Private eventRow As aaDORDAVIOLanguageCalsavoRow
            
            ''' <summary>
            ''' DataRowAction names what happened to the row: Nothing, Delete, Change, Rollback,
            ''' Commit, Add, ChangeOriginal or ChangeCurrentAndOriginal.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Neither argument is checked: a row of Nothing is stored as given and Row later
            ''' returns Nothing, so a handler reading a column from it would throw
            ''' NullReferenceException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOLanguageCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the value handed to the constructor; there is no setter, so a handler cannot
            ''' substitute another row for the one reported.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOLanguageCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' For a deleted DataRow the current version is gone: when Action is Delete, reading a
            ''' column the normal way throws DeletedRowInaccessibleException, while indexing with
            ''' DataRowVersion.Original still returns the value it had.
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
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOStateCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed as aaDORDAVIOStateCalsavoRow; this class and the Language argument class share
            ''' no base but EventArgs, so neither argument type converts to the other.
            ''' </summary>
            Private eventRow As aaDORDAVIOStateCalsavoRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The containing class is declared Partial. Members added in a separate file of
            ''' dsCALSAVOCommon are kept when the typed DataSet generator named in the attribute
            ''' rewrites this one.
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
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Test Action before acting: a handler that counts inserted rows adds one when Action
            ''' = DataRowAction.Add and ignores Change, Commit and Rollback, so later accepting or
            ''' undoing that insert is not counted a second time.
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
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class paaDORDAVIOCurrencyCalsavoLookUpRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As paaDORDAVIOCurrencyCalsavoLookUpRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' There is no overload taking only the row, so every caller must name an action,
            ''' passing DataRowAction.Nothing when no change applies.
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
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Rollback reports that the row's most recent change was rolled back, so a handler
            ''' that acted on the earlier Change may need to undo its own effect.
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
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pDynamicLookUpRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Kept as the typed pDynamicLookUpRow rather than a plain DataRow, so the handler
            ''' receives the row with its typed members already available.
            ''' </summary>
            Private eventRow As pDynamicLookUpRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger, with Just My Code on, step over this
            ''' constructor and the properties below instead of stopping inside them.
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
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Commit means the row's pending changes were committed, as by AcceptChanges, rather
            ''' than edited again.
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
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOSectorKLSECalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The field is typed as aaDORDAVIOSectorKLSECalsavoRow, so handlers reach its columns through
            ''' typed properties without a cast. Option Strict would reject an implicit conversion
            ''' from a plain DataRow.
            ''' </summary>
            Private eventRow As aaDORDAVIOSectorKLSECalsavoRow
            
            ''' <summary>
            ''' Set together with eventRow in the constructor and never separately, so Row and
            ''' Action always describe the same change.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' MyBase.New runs the EventArgs constructor, which takes no arguments, so all the
            ''' state this subclass carries comes from the two assignments that follow.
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
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOCurrencyCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As aaDORDAVIOCurrencyCalsavoRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The row comes first and the action second; because their types differ, passing them
            ''' in swapped order fails to compile under Option Strict On rather than mixing them up
            ''' silently.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOCurrencyCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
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
            ''' ChangeOriginal and ChangeCurrentAndOriginal report changes to the row's original
            ''' version, alone or together with the current one, so a handler that tests only for
            ''' Change misses them.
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
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pExecQueryRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Only the row and the action are stored; the sender is not kept here, since the
            ''' delegate passes it as its own separate parameter.
            ''' </summary>
            Private eventRow As pExecQueryRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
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
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' DataRowAction carries the Flags attribute with one bit per value, Change being 2,
            ''' ChangeOriginal 32 and ChangeCurrentAndOriginal 64; the last is its own bit, not 2 Or
            ''' 32 = 34, so a test for the Change bit never matches it.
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
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOExchangeCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As aaDORDAVIOExchangeCalsavoRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Building the argument object has no side effect: it raises nothing and does not
            ''' touch the DataSet, so creating one without invoking a handler changes no data.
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
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOSectorInternalCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As aaDORDAVIOSectorInternalCalsavoRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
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
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' DataRowAction.Nothing has the value 0, so an And test against it is always zero;
            ''' Action = DataRowAction.Nothing is the only check that recognises it.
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
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class API_CurrencyRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As API_CurrencyRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Like every argument class here, this one is not NotInheritable, so a subclass could
            ''' add fields and still be passed wherever API_CurrencyRowChangeEvent is expected.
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
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spGetRSPDataRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Private, so handlers see the row only through Row, which returns the field unchanged
            ''' on every read without recomputing anything.
            ''' </summary>
            Private eventRow As spGetRSPDataRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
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
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Action reflects the single change this object was built for; reporting a second
            ''' change to the same row needs a new argument object, since neither field can be
            ''' reassigned from outside.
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
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOSecurityHolidayCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As aaDORDAVIOSecurityHolidayCalsavoRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOSecurityHolidayCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Because the property's declared type is aaDORDAVIOSecurityHolidayCalsavoRow rather
            ''' than Object, a handler under Option Strict On reads e.Row's members without late
            ''' binding.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOSecurityHolidayCalsavoRow
                Get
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
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class StockViewDropListRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As StockViewDropListRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The row argument is the StockViewDropListRow object itself, not an index, so the
            ''' handler reaches the changed row directly without looking it up in its table.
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
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOCompanyCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As aaDORDAVIOCompanyCalsavoRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Any DataRowAction is accepted and stored as given, including a combined value such
            ''' as Add Or Change (16 + 2 = 18); Action then returns 18, which equals neither
            ''' DataRowAction.Add nor DataRowAction.Change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOCompanyCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOCompanyCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the stored action unchanged; a handler that must treat Add and Change alike
            ''' has to test both members, since nothing here merges them into one value.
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
