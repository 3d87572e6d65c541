' Bundles fifteen typed DataTables into one DataSet and keeps a private field for each table, so
' callers reach a table through a read-only typed property instead of a name lookup. The public
' constructor builds every table through InitClass. The serialization constructor and
' ReadXmlSerializable rebuild the set from incoming binary or XML data: they wrap each table they
' recognise by name in its typed class and merge in anything else. After any path that replaces
' the contents of the Tables collection, InitVars has to run so the fields point at the tables
' actually present. SchemaChanged is hooked to the Tables and Relations collections only after a
' build finishes, while Clone, GetSchemaSerializable and the ShouldSerialize members decide how
' the set is copied, described as XML schema and persisted by designers.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_Setting
    
    <System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("dsClSecurity"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Partial Public Class dsClSecurity
        Inherits DataSet
        
        ''' <summary>
        ''' Each of these fifteen fields mirrors the table stored under the matching name in
        ''' MyBase.Tables. InitClass creates and assigns them, and InitVars re-binds them after
        ''' deserialization, XML reads and Clone. A field is Nothing whenever the collection holds
        ''' no table of that name, and its property then returns Nothing as well.
        ''' </summary>
        Private tablesp_SysDate As sp_SysDateDataTable
        
        ''' <summary>
        ''' Names like "_User" are literal table names, leading underscore included. The strings
        ''' used in InitVars, ReadXmlSerializable and the deserialization constructor must match
        ''' them exactly, or the lookup misses and this field stays Nothing.
        ''' </summary>
        Private table_User As _UserDataTable
        
        Private tablev_UserRolePermission As v_UserRolePermissionDataTable
        
        Private table_User_UserRole As _User_UserRoleDataTable
        
        Private table_UserRole As _UserRoleDataTable
        
        Private table_User_RolePermission As _User_RolePermissionDataTable
        
        Private table_UserRestrictedPassword As _UserRestrictedPasswordDataTable
        
        Private table_UserPasswordHst As _UserPasswordHstDataTable
        
        Private table_UserPermission As _UserPermissionDataTable
        
        Private table_UserAuthenticationLog As _UserAuthenticationLogDataTable
        
        Private table_User_DashBoard As _User_DashBoardDataTable
        
        Private table_User_UserFundGrp As _User_UserFundGrpDataTable
        
        ''' <summary>
        ''' This table name has no leading underscore, unlike most here, so its lookup string is
        ''' "LorvoVexProcessLog" as written.
        ''' </summary>
        Private tableLorvoVexProcessLog As LorvoVexProcessLogDataTable
        
        Private tableBoAAASEODExcpLog As BoAAASEODExcpLogDataTable
        
        Private table_User_Role_ReportPermission_GetData As _User_Role_ReportPermission_GetDataDataTable
        
        ''' <summary>
        ''' Starts as IncludeSchema and is set to IncludeSchema again in InitClass. It is read back
        ''' through the SchemaSerializationMode override below, and Clone copies it explicitly
        ''' because the value lives only in this private field.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' BeginInit opens the DataSet's initialization window. InitClass runs inside it, and
            ' EndInit closes it, so the three calls must stay paired and in this order.
            Me.BeginInit
            ' InitClass adds all fifteen typed tables and sets the dataset name, namespace and
            ' constraint flag before any handler exists.
            Me.InitClass
            ' The handler is attached only after InitClass has added its tables, so the initial
            ' build raises no SchemaChanged call. From here on, every add or remove in Tables or
            ' Relations reaches it.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' Passing False tells the base constructor not to build the schema itself. The
            ' branches below decide how the typed tables come back.
            MyBase.New(info, context, false)
            ' For a binary payload the tables are looked up by name in the base collection, which
            ' must already hold them. InitVars(False) only binds the fields and skips each table's
            ' own InitVars. The early Return skips the XML schema string and GetSerializationData
            ' entirely.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' The XML form stores the schema as a string under the key "XmlSchema".
            ' SerializationInfo.GetValue throws a SerializationException if that key is absent.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' With IncludeSchema the schema is parsed into a throwaway DataSet and rebuilt from
            ' typed tables. With ExcludeSchema the Else branch reads the schema string straight
            ' into this instance.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' This DataSet exists only to parse the schema string. It never holds rows here,
                ' because rows are loaded later by GetSerializationData.
                Dim ds As DataSet = New DataSet()
                ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
                ' Each check wraps only a table the incoming schema actually names. For example, a
                ' schema listing only _User and _UserRole adds exactly two typed tables here, and
                ' after InitVars the other thirteen fields and properties are Nothing.
                If (Not (ds.Tables("sp_SysDate")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_SysDateDataTable(ds.Tables("sp_SysDate")))
                End If
                If (Not (ds.Tables("_User")) Is Nothing) Then
                    MyBase.Tables.Add(New _UserDataTable(ds.Tables("_User")))
                End If
                If (Not (ds.Tables("v_UserRolePermission")) Is Nothing) Then
                    MyBase.Tables.Add(New v_UserRolePermissionDataTable(ds.Tables("v_UserRolePermission")))
                End If
                If (Not (ds.Tables("_User_UserRole")) Is Nothing) Then
                    MyBase.Tables.Add(New _User_UserRoleDataTable(ds.Tables("_User_UserRole")))
                End If
                If (Not (ds.Tables("_UserRole")) Is Nothing) Then
                    MyBase.Tables.Add(New _UserRoleDataTable(ds.Tables("_UserRole")))
                End If
                If (Not (ds.Tables("_User_RolePermission")) Is Nothing) Then
                    MyBase.Tables.Add(New _User_RolePermissionDataTable(ds.Tables("_User_RolePermission")))
                End If
                If (Not (ds.Tables("_UserRestrictedPassword")) Is Nothing) Then
                    MyBase.Tables.Add(New _UserRestrictedPasswordDataTable(ds.Tables("_UserRestrictedPassword")))
                End If
                If (Not (ds.Tables("_UserPasswordHst")) Is Nothing) Then
                    MyBase.Tables.Add(New _UserPasswordHstDataTable(ds.Tables("_UserPasswordHst")))
                End If
                If (Not (ds.Tables("_UserPermission")) Is Nothing) Then
                    MyBase.Tables.Add(New _UserPermissionDataTable(ds.Tables("_UserPermission")))
                End If
                If (Not (ds.Tables("_UserAuthenticationLog")) Is Nothing) Then
                    MyBase.Tables.Add(New _UserAuthenticationLogDataTable(ds.Tables("_UserAuthenticationLog")))
                End If
                If (Not (ds.Tables("_User_DashBoard")) Is Nothing) Then
                    MyBase.Tables.Add(New _User_DashBoardDataTable(ds.Tables("_User_DashBoard")))
                End If
                If (Not (ds.Tables("_User_UserFundGrp")) Is Nothing) Then
                    MyBase.Tables.Add(New _User_UserFundGrpDataTable(ds.Tables("_User_UserFundGrp")))
                End If
                If (Not (ds.Tables("LorvoVexProcessLog")) Is Nothing) Then
                    MyBase.Tables.Add(New LorvoVexProcessLogDataTable(ds.Tables("LorvoVexProcessLog")))
                End If
                If (Not (ds.Tables("BoAAASEODExcpLog")) Is Nothing) Then
                    MyBase.Tables.Add(New BoAAASEODExcpLogDataTable(ds.Tables("BoAAASEODExcpLog")))
                End If
                If (Not (ds.Tables("_User_Role_ReportPermission_GetData")) Is Nothing) Then
                    MyBase.Tables.Add(New _User_Role_ReportPermission_GetDataDataTable(ds.Tables("_User_Role_ReportPermission_GetData")))
                End If
                ' Dataset-level settings are taken from the incoming schema, replacing the
                ' defaults, and are set before Merge so this set matches the source when Merge
                ' runs.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge with preserveChanges False and MissingSchemaAction.Add brings over
                ' whatever the wrapped tables do not already carry, such as relations or tables
                ' under names not listed above. In this constructor ds holds schema only, so only
                ' structure arrives.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' The parameterless InitVars binds every field to the tables just added and also
                ' runs each typed table's own InitVars.
                Me.InitVars
            Else
                ' ExcludeSchema path: the schema string is read directly into this instance and
                ' nothing is wrapped or merged.
                Me.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Loads the serialized rows into whatever tables now exist, so it must come after the
            ' schema branch has put them in place.
            Me.GetSerializationData(info, context)
            ' Attached last, for the same reason as in the public constructor: the rebuild above
            ' raises no SchemaChanged call.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_SysDate() As sp_SysDateDataTable
            Get
                ' Returns the cached field without a lookup. If a table is swapped through Tables
                ' directly, this still returns the old object until InitVars runs again.
                Return Me.tablesp_SysDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _User() As _UserDataTable
            Get
                Return Me.table_User
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property v_UserRolePermission() As v_UserRolePermissionDataTable
            Get
                Return Me.tablev_UserRolePermission
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _User_UserRole() As _User_UserRoleDataTable
            Get
                Return Me.table_User_UserRole
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _UserRole() As _UserRoleDataTable
            Get
                Return Me.table_UserRole
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _User_RolePermission() As _User_RolePermissionDataTable
            Get
                Return Me.table_User_RolePermission
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _UserRestrictedPassword() As _UserRestrictedPasswordDataTable
            Get
                Return Me.table_UserRestrictedPassword
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _UserPasswordHst() As _UserPasswordHstDataTable
            Get
                Return Me.table_UserPasswordHst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _UserPermission() As _UserPermissionDataTable
            Get
                Return Me.table_UserPermission
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _UserAuthenticationLog() As _UserAuthenticationLogDataTable
            Get
                Return Me.table_UserAuthenticationLog
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _User_DashBoard() As _User_DashBoardDataTable
            Get
                Return Me.table_User_DashBoard
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _User_UserFundGrp() As _User_UserFundGrpDataTable
            Get
                Return Me.table_User_UserFundGrp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexProcessLog() As LorvoVexProcessLogDataTable
            Get
                Return Me.tableLorvoVexProcessLog
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoAAASEODExcpLog() As BoAAASEODExcpLogDataTable
            Get
                Return Me.tableBoAAASEODExcpLog
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _User_Role_ReportPermission_GetData() As _User_Role_ReportPermission_GetDataDataTable
            Get
                ' Same pattern as the other table properties: Nothing when this table was absent
                ' from the last rebuild.
                Return Me.table_User_Role_ReportPermission_GetData
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
            Get
                ' Backed by the private field rather than the base value, so the mode travels with
                ' this instance only through the paths that copy the field.
                Return Me._schemaSerializationMode
            End Get
            Set
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As DataTableCollection
            Get
                ' Shadows hides the base Tables only for callers typed as dsClSecurity; through a
                ' DataSet reference the base property is used. Both return the same collection,
                ' and Hidden keeps designers from writing it out.
                Return MyBase.Tables
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As DataRelationCollection
            Get
                ' Same shadowing as Tables. InitClass adds no relations, so only Merge or schema
                ' reads can populate this collection.
                Return MyBase.Relations
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            ' The base DataSet calls this when it needs this type's schema built in place. It
            ' repeats the constructor's BeginInit, InitClass, EndInit sequence but attaches no
            ' SchemaChanged handler.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataSet
            ' MyBase.Clone copies structure without rows. The cast relies on the base Clone
            ' returning an instance of this same type.
            Dim cln As dsClSecurity = CType(MyBase.Clone,dsClSecurity)
            ' Re-binds the clone's fields by name to the tables in the clone's own collection, so
            ' its typed properties return the clone's tables.
            cln.InitVars
            ' The base Clone cannot see this private field, so the mode is copied by hand.
            ' Otherwise the clone keeps whatever value its own construction set.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' Returning False stops designer serialization from writing out the Tables collection,
            ' since InitClass recreates every table whenever an instance is constructed.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            ' Same for Relations: nothing is persisted, and InitClass creates no relations to
            ' restore.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
            ' The mode is decided from the incoming XML itself. IncludeSchema rebuilds typed
            ' tables from whatever the XML describes, while ExcludeSchema reads rows into the
            ' tables already built.
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset empties Tables and Relations first. Without it, adding a new
                ' _UserDataTable would collide with the existing "_User" table and Tables.Add
                ' would throw DuplicateNameException.
                Me.Reset
                Dim ds As DataSet = New DataSet()
                ' ReadXml reads both schema and rows into ds, so unlike the constructor path, the
                ' Merge below copies actual data.
                ds.ReadXml(reader)
                If (Not (ds.Tables("sp_SysDate")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_SysDateDataTable(ds.Tables("sp_SysDate")))
                End If
                If (Not (ds.Tables("_User")) Is Nothing) Then
                    MyBase.Tables.Add(New _UserDataTable(ds.Tables("_User")))
                End If
                If (Not (ds.Tables("v_UserRolePermission")) Is Nothing) Then
                    MyBase.Tables.Add(New v_UserRolePermissionDataTable(ds.Tables("v_UserRolePermission")))
                End If
                If (Not (ds.Tables("_User_UserRole")) Is Nothing) Then
                    MyBase.Tables.Add(New _User_UserRoleDataTable(ds.Tables("_User_UserRole")))
                End If
                If (Not (ds.Tables("_UserRole")) Is Nothing) Then
                    MyBase.Tables.Add(New _UserRoleDataTable(ds.Tables("_UserRole")))
                End If
                If (Not (ds.Tables("_User_RolePermission")) Is Nothing) Then
                    MyBase.Tables.Add(New _User_RolePermissionDataTable(ds.Tables("_User_RolePermission")))
                End If
                If (Not (ds.Tables("_UserRestrictedPassword")) Is Nothing) Then
                    MyBase.Tables.Add(New _UserRestrictedPasswordDataTable(ds.Tables("_UserRestrictedPassword")))
                End If
                If (Not (ds.Tables("_UserPasswordHst")) Is Nothing) Then
                    MyBase.Tables.Add(New _UserPasswordHstDataTable(ds.Tables("_UserPasswordHst")))
                End If
                If (Not (ds.Tables("_UserPermission")) Is Nothing) Then
                    MyBase.Tables.Add(New _UserPermissionDataTable(ds.Tables("_UserPermission")))
                End If
                If (Not (ds.Tables("_UserAuthenticationLog")) Is Nothing) Then
                    MyBase.Tables.Add(New _UserAuthenticationLogDataTable(ds.Tables("_UserAuthenticationLog")))
                End If
                If (Not (ds.Tables("_User_DashBoard")) Is Nothing) Then
                    MyBase.Tables.Add(New _User_DashBoardDataTable(ds.Tables("_User_DashBoard")))
                End If
                If (Not (ds.Tables("_User_UserFundGrp")) Is Nothing) Then
                    MyBase.Tables.Add(New _User_UserFundGrpDataTable(ds.Tables("_User_UserFundGrp")))
                End If
                If (Not (ds.Tables("LorvoVexProcessLog")) Is Nothing) Then
                    MyBase.Tables.Add(New LorvoVexProcessLogDataTable(ds.Tables("LorvoVexProcessLog")))
                End If
                If (Not (ds.Tables("BoAAASEODExcpLog")) Is Nothing) Then
                    MyBase.Tables.Add(New BoAAASEODExcpLogDataTable(ds.Tables("BoAAASEODExcpLog")))
                End If
                If (Not (ds.Tables("_User_Role_ReportPermission_GetData")) Is Nothing) Then
                    MyBase.Tables.Add(New _User_Role_ReportPermission_GetDataDataTable(ds.Tables("_User_Role_ReportPermission_GetData")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Here Merge carries rows as well as structure: rows from ds land in the typed
                ' tables matched by name, and unknown tables or relations are added because
                ' MissingSchemaAction is Add.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' ExcludeSchema: rows are read straight into the tables InitClass created, so the
                ' XML has to fit the built-in schema. InitVars then re-binds the fields and runs
                ' each table's InitVars.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            ' A Nothing encoding makes XmlTextWriter write UTF-8. The schema is written into
            ' memory only so it can be parsed back as an XmlSchema object.
            Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
            ' Rewinding is required because the writer leaves the position at the end. Reading
            ' from there would find no document.
            stream.Position = 0
            ' Returns the parsed schema. A Nothing validation handler means any schema error is
            ' raised as an exception rather than reported to a callback.
            Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars()
            ' Used after the XML paths and Clone. It always passes True, so every present table
            ' also runs its own InitVars.
            Me.InitVars(true)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' The collection lookup returns Nothing for an absent name, leaving the field Nothing.
            ' A table under this name of any other class makes CType throw InvalidCastException.
            Me.tablesp_SysDate = CType(MyBase.Tables("sp_SysDate"),sp_SysDateDataTable)
            ' initTable is False only on the binary deserialization path. There the field is bound
            ' but the table's own InitVars is not called.
            If (initTable = true) Then
                If (Not (Me.tablesp_SysDate) Is Nothing) Then
                    Me.tablesp_SysDate.InitVars
                End If
            End If
            ' Each remaining block repeats the same bind-then-initialise step for one more table
            ' name. A missing table is simply skipped, never created.
            Me.table_User = CType(MyBase.Tables("_User"),_UserDataTable)
            If (initTable = true) Then
                If (Not (Me.table_User) Is Nothing) Then
                    Me.table_User.InitVars
                End If
            End If
            Me.tablev_UserRolePermission = CType(MyBase.Tables("v_UserRolePermission"),v_UserRolePermissionDataTable)
            If (initTable = true) Then
                If (Not (Me.tablev_UserRolePermission) Is Nothing) Then
                    Me.tablev_UserRolePermission.InitVars
                End If
            End If
            Me.table_User_UserRole = CType(MyBase.Tables("_User_UserRole"),_User_UserRoleDataTable)
            If (initTable = true) Then
                If (Not (Me.table_User_UserRole) Is Nothing) Then
                    Me.table_User_UserRole.InitVars
                End If
            End If
            Me.table_UserRole = CType(MyBase.Tables("_UserRole"),_UserRoleDataTable)
            If (initTable = true) Then
                If (Not (Me.table_UserRole) Is Nothing) Then
                    Me.table_UserRole.InitVars
                End If
            End If
            Me.table_User_RolePermission = CType(MyBase.Tables("_User_RolePermission"),_User_RolePermissionDataTable)
            If (initTable = true) Then
                If (Not (Me.table_User_RolePermission) Is Nothing) Then
                    Me.table_User_RolePermission.InitVars
                End If
            End If
            Me.table_UserRestrictedPassword = CType(MyBase.Tables("_UserRestrictedPassword"),_UserRestrictedPasswordDataTable)
            If (initTable = true) Then
                If (Not (Me.table_UserRestrictedPassword) Is Nothing) Then
                    Me.table_UserRestrictedPassword.InitVars
                End If
            End If
            Me.table_UserPasswordHst = CType(MyBase.Tables("_UserPasswordHst"),_UserPasswordHstDataTable)
            If (initTable = true) Then
                If (Not (Me.table_UserPasswordHst) Is Nothing) Then
                    Me.table_UserPasswordHst.InitVars
                End If
            End If
            Me.table_UserPermission = CType(MyBase.Tables("_UserPermission"),_UserPermissionDataTable)
            If (initTable = true) Then
                If (Not (Me.table_UserPermission) Is Nothing) Then
                    Me.table_UserPermission.InitVars
                End If
            End If
            Me.table_UserAuthenticationLog = CType(MyBase.Tables("_UserAuthenticationLog"),_UserAuthenticationLogDataTable)
            If (initTable = true) Then
                If (Not (Me.table_UserAuthenticationLog) Is Nothing) Then
                    Me.table_UserAuthenticationLog.InitVars
                End If
            End If
            Me.table_User_DashBoard = CType(MyBase.Tables("_User_DashBoard"),_User_DashBoardDataTable)
            If (initTable = true) Then
                If (Not (Me.table_User_DashBoard) Is Nothing) Then
                    Me.table_User_DashBoard.InitVars
                End If
            End If
            Me.table_User_UserFundGrp = CType(MyBase.Tables("_User_UserFundGrp"),_User_UserFundGrpDataTable)
            If (initTable = true) Then
                If (Not (Me.table_User_UserFundGrp) Is Nothing) Then
                    Me.table_User_UserFundGrp.InitVars
                End If
            End If
            Me.tableLorvoVexProcessLog = CType(MyBase.Tables("LorvoVexProcessLog"),LorvoVexProcessLogDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexProcessLog) Is Nothing) Then
                    Me.tableLorvoVexProcessLog.InitVars
                End If
            End If
            Me.tableBoAAASEODExcpLog = CType(MyBase.Tables("BoAAASEODExcpLog"),BoAAASEODExcpLogDataTable)
            If (initTable = true) Then
                If (Not (Me.tableBoAAASEODExcpLog) Is Nothing) Then
                    Me.tableBoAAASEODExcpLog.InitVars
                End If
            End If
            ' Last of the fifteen lookups. Adding a table to the set means adding a block here as
            ' well as in InitClass and both rebuild paths.
            Me.table_User_Role_ReportPermission_GetData = CType(MyBase.Tables("_User_Role_ReportPermission_GetData"),_User_Role_ReportPermission_GetDataDataTable)
            If (initTable = true) Then
                If (Not (Me.table_User_Role_ReportPermission_GetData) Is Nothing) Then
                    Me.table_User_Role_ReportPermission_GetData.InitVars
                End If
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' These values are written into XML and schema output, so changing DataSetName or
            ' Namespace changes what readers of that XML must expect.
            Me.DataSetName = "dsClSecurity"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/dsClUser.xsd"
            ' With EnforceConstraints True, constraint violations raise exceptions as rows change.
            ' The rebuild paths overwrite this flag with the incoming value.
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            ' Tables are added in a fixed order, which sets their index in MyBase.Tables. Code
            ' reading tables by index depends on this order.
            Me.tablesp_SysDate = New sp_SysDateDataTable()
            MyBase.Tables.Add(Me.tablesp_SysDate)
            Me.table_User = New _UserDataTable()
            MyBase.Tables.Add(Me.table_User)
            Me.tablev_UserRolePermission = New v_UserRolePermissionDataTable()
            MyBase.Tables.Add(Me.tablev_UserRolePermission)
            Me.table_User_UserRole = New _User_UserRoleDataTable()
            MyBase.Tables.Add(Me.table_User_UserRole)
            Me.table_UserRole = New _UserRoleDataTable()
            MyBase.Tables.Add(Me.table_UserRole)
            Me.table_User_RolePermission = New _User_RolePermissionDataTable()
            MyBase.Tables.Add(Me.table_User_RolePermission)
            Me.table_UserRestrictedPassword = New _UserRestrictedPasswordDataTable()
            MyBase.Tables.Add(Me.table_UserRestrictedPassword)
            Me.table_UserPasswordHst = New _UserPasswordHstDataTable()
            MyBase.Tables.Add(Me.table_UserPasswordHst)
            Me.table_UserPermission = New _UserPermissionDataTable()
            MyBase.Tables.Add(Me.table_UserPermission)
            Me.table_UserAuthenticationLog = New _UserAuthenticationLogDataTable()
            MyBase.Tables.Add(Me.table_UserAuthenticationLog)
            Me.table_User_DashBoard = New _User_DashBoardDataTable()
            MyBase.Tables.Add(Me.table_User_DashBoard)
            Me.table_User_UserFundGrp = New _User_UserFundGrpDataTable()
            MyBase.Tables.Add(Me.table_User_UserFundGrp)
            Me.tableLorvoVexProcessLog = New LorvoVexProcessLogDataTable()
            MyBase.Tables.Add(Me.tableLorvoVexProcessLog)
            Me.tableBoAAASEODExcpLog = New BoAAASEODExcpLogDataTable()
            MyBase.Tables.Add(Me.tableBoAAASEODExcpLog)
            Me.table_User_Role_ReportPermission_GetData = New _User_Role_ReportPermission_GetDataDataTable()
            MyBase.Tables.Add(Me.table_User_Role_ReportPermission_GetData)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_SysDate() As Boolean
            ' The component model finds ShouldSerialize followed by a property name by convention.
            ' Returning False tells a designer not to persist the sp_SysDate property's contents.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerialize_User() As Boolean
            ' Same convention for the _User property: not persisted by designers, because
            ' InitClass rebuilds the table.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializev_UserRolePermission() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerialize_User_UserRole() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerialize_UserRole() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerialize_User_RolePermission() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerialize_UserRestrictedPassword() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerialize_UserPasswordHst() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerialize_UserPermission() As Boolean
            ' Same for _UserPermission. Each of these private checks affects only designer
            ' persistence, not DataSet XML or binary serialization.
            Return false
        End Function
        
    End Class
    
End Namespace
