Namespace RS_Setting
    
    Partial Public Class dsClSecurity
        
        ''' <summary>
        ''' Every delegate in this group takes the same two parameters, an Object sender and a typed
        ''' argument; several of these argument types are declared further down in this class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAASEODExcpLogRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAASEODExcpLogRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexProcessLogRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexProcessLogRowChangeEvent)
        
        ''' <summary>
        ''' The leading underscore is part of the identifier, so references must spell the name
        ''' exactly as declared.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _UserRowChangeEventHandler(ByVal sender As Object, ByVal e As _UserRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _UserAuthenticationLogRowChangeEventHandler(ByVal sender As Object, ByVal e As _UserAuthenticationLogRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _UserPasswordHstRowChangeEventHandler(ByVal sender As Object, ByVal e As _UserPasswordHstRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _UserPermissionRowChangeEventHandler(ByVal sender As Object, ByVal e As _UserPermissionRowChangeEvent)
        
        ''' <summary>
        ''' Handlers get the sender untyped and must cast it to reach table members; the row itself
        ''' comes typed through the argument's Row property.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _UserRestrictedPasswordRowChangeEventHandler(ByVal sender As Object, ByVal e As _UserRestrictedPasswordRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _UserRoleRowChangeEventHandler(ByVal sender As Object, ByVal e As _UserRoleRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _User_DashBoardRowChangeEventHandler(ByVal sender As Object, ByVal e As _User_DashBoardRowChangeEvent)
        
        ''' <summary>
        ''' Same signature pattern; a method can be attached with AddressOf when its parameter list
        ''' matches these two parameters.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _User_RolePermissionRowChangeEventHandler(ByVal sender As Object, ByVal e As _User_RolePermissionRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _User_Role_ReportPermission_GetDataRowChangeEventHandler(ByVal sender As Object, ByVal e As _User_Role_ReportPermission_GetDataRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _User_UserFundGrpRowChangeEventHandler(ByVal sender As Object, ByVal e As _User_UserFundGrpRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _User_UserRoleRowChangeEventHandler(ByVal sender As Object, ByVal e As _User_UserRoleRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for sp_SysDateRowChangeEvent; it follows the same sender-plus-argument
        ''' shape as the others.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_SysDateRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_SysDateRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub v_UserRolePermissionRowChangeEventHandler(ByVal sender As Object, ByVal e As v_UserRolePermissionRowChangeEvent)
        
        ''' <summary>
        ''' Immutable event argument: both fields are private, they are set only in the constructor,
        ''' and the two properties are read-only, so every handler of one notification sees the same
        ''' row and the same action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoAAASEODExcpLogRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds a reference to the row object, not a copy, so a handler editing the row
            ''' through Row changes that same row.
            ''' </summary>
            Private eventRow As BoAAASEODExcpLogRow
            
            ''' <summary>
            ''' DataRowAction value being reported, e.g. Add for a newly added row, Change for an
            ''' edited one, Delete for a removed one.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' MyBase.New runs the EventArgs constructor first, then both arguments are stored
            ''' without checks, so a Nothing row is kept as is and Row later returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoAAASEODExcpLogRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the stored reference; e.g. after New BoAAASEODExcpLogRowChangeEvent(r,
            ''' DataRowAction.Delete), Row is r itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As BoAAASEODExcpLogRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the action captured at construction; for the example above, Action is
            ''' DataRowAction.Delete on every read.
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
        ''' Same immutable row-plus-action argument as the previous class, typed to
        ''' LorvoVexProcessLogRow so handlers read its columns without casting.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexProcessLogRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Reference to the affected row, shared with the caller that built this argument
            ''' rather than copied.
            ''' </summary>
            Private eventRow As LorvoVexProcessLogRow
            
            ''' <summary>
            ''' Action reported to handlers; nothing in the class can change it after construction.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The two assignments are independent, each copying one parameter into its field, so
            ''' their order does not matter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexProcessLogRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' No cast is needed here because the field is already declared with the row type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexProcessLogRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' E.g. when constructed with DataRowAction.Add, this returns Add for every handler
            ''' that reads it.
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
        ''' Argument pairing a _User_Role_ReportPermission_GetDataRow with its action; no member of
        ''' the class allows either value to change after construction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _User_Role_ReportPermission_GetDataRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed reference to the row being reported, exposed through Row.
            ''' </summary>
            Private eventRow As _User_Role_ReportPermission_GetDataRow
            
            ''' <summary>
            ''' Action exposed through Action; its value comes only from the constructor parameter.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Passing Nothing for row is accepted here and shows up only when a handler
            ''' dereferences Row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _User_Role_ReportPermission_GetDataRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the row exactly as passed to the constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _User_Role_ReportPermission_GetDataRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the action exactly as passed to the constructor.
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
        ''' Same argument pattern for _User_UserFundGrpRow: one typed row and one DataRowAction,
        ''' both fixed at construction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _User_UserFundGrpRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Row reference handed to handlers through the Row property.
            ''' </summary>
            Private eventRow As _User_UserFundGrpRow
            
            ''' <summary>
            ''' Action handed to handlers through the Action property.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores both arguments after the base EventArgs constructor runs; no validation is
            ''' done on either.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _User_UserFundGrpRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Typed accessor, so handlers use the _User_UserFundGrpRow members directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _User_UserFundGrpRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Read-only; handlers cannot alter the action other subscribers will see.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        Partial Public Class _User_DashBoardRowChangeEvent
            
            ''' <summary>
            ''' Assigns the row and action to eventRow and eventAction, which Row and Action below
            ''' return; MyBase.New stays first because Visual Basic requires a base-constructor call
            ''' to be the opening statement of a constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _User_DashBoardRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the _User_DashBoardRow captured by the constructor, the same object the
            ''' caller passed in.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _User_DashBoardRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the DataRowAction captured by the constructor, unchanged for the life of the
            ''' object.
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
