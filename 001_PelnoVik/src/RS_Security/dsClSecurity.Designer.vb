Namespace RS_Security
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsClSecurity"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsClSecurity
    Inherits Global.System.Data.DataSet
    
    Private tablesp_SysDate As sp_SysDateDataTable
    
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
    
    Private tableLorvoVexProcessLog As LorvoVexProcessLogDataTable
    
    Private tableBoAAASEODExcpLog As BoAAASEODExcpLogDataTable
    
    Private table_User_Role_ReportPermission_GetData As _User_Role_ReportPermission_GetDataDataTable
    
    Private tableLorvoVexProcessKeyVault As LorvoVexProcessKeyVaultDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            If (Not (ds.Tables("LorvoVexProcessKeyVault")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexProcessKeyVaultDataTable(ds.Tables("LorvoVexProcessKeyVault")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_SysDate() As sp_SysDateDataTable
        Get
            Return Me.tablesp_SysDate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _User() As _UserDataTable
        Get
            Return Me.table_User
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property v_UserRolePermission() As v_UserRolePermissionDataTable
        Get
            Return Me.tablev_UserRolePermission
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _User_UserRole() As _User_UserRoleDataTable
        Get
            Return Me.table_User_UserRole
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _UserRole() As _UserRoleDataTable
        Get
            Return Me.table_UserRole
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _User_RolePermission() As _User_RolePermissionDataTable
        Get
            Return Me.table_User_RolePermission
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _UserRestrictedPassword() As _UserRestrictedPasswordDataTable
        Get
            Return Me.table_UserRestrictedPassword
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _UserPasswordHst() As _UserPasswordHstDataTable
        Get
            Return Me.table_UserPasswordHst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _UserPermission() As _UserPermissionDataTable
        Get
            Return Me.table_UserPermission
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _UserAuthenticationLog() As _UserAuthenticationLogDataTable
        Get
            Return Me.table_UserAuthenticationLog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _User_DashBoard() As _User_DashBoardDataTable
        Get
            Return Me.table_User_DashBoard
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _User_UserFundGrp() As _User_UserFundGrpDataTable
        Get
            Return Me.table_User_UserFundGrp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LorvoVexProcessLog() As LorvoVexProcessLogDataTable
        Get
            Return Me.tableLorvoVexProcessLog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoAAASEODExcpLog() As BoAAASEODExcpLogDataTable
        Get
            Return Me.tableBoAAASEODExcpLog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _User_Role_ReportPermission_GetData() As _User_Role_ReportPermission_GetDataDataTable
        Get
            Return Me.table_User_Role_ReportPermission_GetData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LorvoVexProcessKeyVault() As LorvoVexProcessKeyVaultDataTable
        Get
            Return Me.tableLorvoVexProcessKeyVault
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsClSecurity = CType(MyBase.Clone,dsClSecurity)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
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
            If (Not (ds.Tables("LorvoVexProcessKeyVault")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexProcessKeyVaultDataTable(ds.Tables("LorvoVexProcessKeyVault")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablesp_SysDate = CType(MyBase.Tables("sp_SysDate"),sp_SysDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_SysDate) Is Nothing) Then
                Me.tablesp_SysDate.InitVars
            End If
        End If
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
        Me.table_User_Role_ReportPermission_GetData = CType(MyBase.Tables("_User_Role_ReportPermission_GetData"),_User_Role_ReportPermission_GetDataDataTable)
        If (initTable = true) Then
            If (Not (Me.table_User_Role_ReportPermission_GetData) Is Nothing) Then
                Me.table_User_Role_ReportPermission_GetData.InitVars
            End If
        End If
        Me.tableLorvoVexProcessKeyVault = CType(MyBase.Tables("LorvoVexProcessKeyVault"),LorvoVexProcessKeyVaultDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexProcessKeyVault) Is Nothing) Then
                Me.tableLorvoVexProcessKeyVault.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsClSecurity"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsClUser.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.tableLorvoVexProcessKeyVault = New LorvoVexProcessKeyVaultDataTable()
        MyBase.Tables.Add(Me.tableLorvoVexProcessKeyVault)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_SysDate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_User() As Boolean
        Return false
    End Function
    
End Class
End Namespace
