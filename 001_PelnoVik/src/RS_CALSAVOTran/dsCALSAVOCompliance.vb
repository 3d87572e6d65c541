' Holds a typed set of compliance tables (the veto, limit, threshold-tier and email-alert-list
' tables named below) and keeps one field per table that points at the matching entry in the base
' Tables collection. When a schema travels with the data, the deserialization constructor and the
' XML read path work the same way: they load into a scratch DataSet, wrap each table found under a
' known name in its typed class, copy the dataset settings, merge in the rest and then call
' InitVars. The typed properties only return those fields, and only InitVars refreshes them, so it
' has to run after any step that replaces the table collection, as Clone and the read paths do.
' SchemaChanged handlers are attached only after construction or deserialization is done, so the
' tables added during setup do not reach them.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_CALSAVOTran
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsCALSAVOCompliance"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsCALSAVOCompliance
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Defaults to IncludeSchema, so the schema travels with serialized data unless a caller
    ''' changes SchemaSerializationMode. Clone copies this value to the new instance.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' InitClass runs between BeginInit and EndInit, so the tables and relations it sets up are
        ' completed together when EndInit is called.
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass, so the tables InitClass adds do not raise
        ' SchemaChanged. One delegate serves both the table and the relation collections.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false stops the base constructor from building the schema itself and leaves that
        ' work to the branches below.
        MyBase.New(info, context, false)
        ' For binary-format data this branch reads nothing more from info. It only rebinds the
        ' table fields with InitVars(false), which skips each table's own InitVars, and it
        ' attaches the handlers before returning early.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema text is stored in info under the key "XmlSchema", and both branches below use
        ' it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is parsed into a scratch DataSet first, so each known
        ' table can be rebuilt as its typed class rather than as a plain DataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Tables are matched by exact name, and each one found is passed to the typed table's
            ' constructor and added. A table under any other name is not wrapped and reaches this
            ' instance only through the Merge below, as a plain DataTable. For example, a schema
            ' holding only _Veto and _VetoFund yields two typed tables, and every other typed
            ' property then returns Nothing.
            If (Not (ds.Tables("_Veto")) Is Nothing) Then
                MyBase.Tables.Add(New _VetoDataTable(ds.Tables("_Veto")))
            End If
            If (Not (ds.Tables("_VetoFund")) Is Nothing) Then
                MyBase.Tables.Add(New _VetoFundDataTable(ds.Tables("_VetoFund")))
            End If
            If (Not (ds.Tables("_VetoStock")) Is Nothing) Then
                MyBase.Tables.Add(New _VetoStockDataTable(ds.Tables("_VetoStock")))
            End If
            If (Not (ds.Tables("_Limit_FundGrpAssignCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_FundGrpAssignCalsavoDataTable(ds.Tables("_Limit_FundGrpAssignCalsavo")))
            End If
            If (Not (ds.Tables("_Limit_FundGrpCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_FundGrpCalsavoDataTable(ds.Tables("_Limit_FundGrpCalsavo")))
            End If
            If (Not (ds.Tables("_Limit_StockAttribute")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_StockAttributeDataTable(ds.Tables("_Limit_StockAttribute")))
            End If
            If (Not (ds.Tables("_Limit_StockAttribute_StockName")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_StockAttribute_StockNameDataTable(ds.Tables("_Limit_StockAttribute_StockName")))
            End If
            If (Not (ds.Tables("_Limit_PriceLimitCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_PriceLimitCalsavoDataTable(ds.Tables("_Limit_PriceLimitCalsavo")))
            End If
            If (Not (ds.Tables("_Limit_TenorLimitCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_TenorLimitCalsavoDataTable(ds.Tables("_Limit_TenorLimitCalsavo")))
            End If
            If (Not (ds.Tables("_Limit_TransactionLimitCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_TransactionLimitCalsavoDataTable(ds.Tables("_Limit_TransactionLimitCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOThresholdTierCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOThresholdTierCalsavoDataTable(ds.Tables("aaDORDAVIOThresholdTierCalsavo")))
            End If
            If (Not (ds.Tables("_Limit_ApprovalLimitCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_ApprovalLimitCalsavoDataTable(ds.Tables("_Limit_ApprovalLimitCalsavo")))
            End If
            If (Not (ds.Tables("_Limit_FundGrpLimitType")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_FundGrpLimitTypeDataTable(ds.Tables("_Limit_FundGrpLimitType")))
            End If
            If (Not (ds.Tables("_Limit_FundLimitType")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_FundLimitTypeDataTable(ds.Tables("_Limit_FundLimitType")))
            End If
            If (Not (ds.Tables("_Limit_EmailAlertListCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_EmailAlertListCalsavoDataTable(ds.Tables("_Limit_EmailAlertListCalsavo")))
            End If
            ' The dataset-wide settings come from the parsed schema, so this instance matches the
            ' sender before the merge.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            ' Locale and CaseSensitive are applied before any rows are loaded, so string
            ' comparisons on the loaded rows follow the sender's settings.
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is copied as well, so if the sender had it turned off, rows
            ' loaded afterwards are not checked against constraints.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Here the scratch DataSet holds schema only, so Merge adds the tables and columns not
            ' yet present (MissingSchemaAction.Add) but no rows. The rows arrive later through
            ' GetSerializationData.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars runs only after the merge, so the fields bind to the tables now in the
            ' collection and each table rebinds its columns.
            Me.InitVars
        Else
            ' Without an included schema, the schema text is read straight into this instance
            ' instead of going through a scratch DataSet.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is restored only after the schema is in place, because the rows need matching
        ' tables and columns.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last, so tables and relations added during deserialization do not
        ' raise SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Veto() As _VetoDataTable
        Get
            ' Each typed property returns the field last set by InitVars. It is Nothing when the
            ' loaded schema had no table with this name.
            Return Me.table_Veto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _VetoFund() As _VetoFundDataTable
        Get
            Return Me.table_VetoFund
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _VetoStock() As _VetoStockDataTable
        Get
            Return Me.table_VetoStock
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Limit_FundGrpAssignCalsavo() As _Limit_FundGrpAssignCalsavoDataTable
        Get
            ' Reading the property does not look anything up in Tables. If a table is removed or
            ' replaced without a call to InitVars, the property still returns the old reference.
            Return Me.table_Limit_FundGrpAssignCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Limit_FundGrpCalsavo() As _Limit_FundGrpCalsavoDataTable
        Get
            Return Me.table_Limit_FundGrpCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Limit_StockAttribute() As _Limit_StockAttributeDataTable
        Get
            Return Me.table_Limit_StockAttribute
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Limit_StockAttribute_StockName() As _Limit_StockAttribute_StockNameDataTable
        Get
            Return Me.table_Limit_StockAttribute_StockName
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Limit_PriceLimitCalsavo() As _Limit_PriceLimitCalsavoDataTable
        Get
            Return Me.table_Limit_PriceLimitCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Limit_TenorLimitCalsavo() As _Limit_TenorLimitCalsavoDataTable
        Get
            Return Me.table_Limit_TenorLimitCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Limit_TransactionLimitCalsavo() As _Limit_TransactionLimitCalsavoDataTable
        Get
            Return Me.table_Limit_TransactionLimitCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOThresholdTierCalsavo() As aaDORDAVIOThresholdTierCalsavoDataTable
        Get
            ' The name matches the table name "aaDORDAVIOThresholdTierCalsavo" exactly. A lookup by any
            ' other spelling finds nothing.
            Return Me.tableaaDORDAVIOThresholdTierCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Limit_ApprovalLimitCalsavo() As _Limit_ApprovalLimitCalsavoDataTable
        Get
            Return Me.table_Limit_ApprovalLimitCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Limit_FundGrpLimitType() As _Limit_FundGrpLimitTypeDataTable
        Get
            Return Me.table_Limit_FundGrpLimitType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Limit_FundLimitType() As _Limit_FundLimitTypeDataTable
        Get
            Return Me.table_Limit_FundLimitType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Limit_EmailAlertListCalsavo() As _Limit_EmailAlertListCalsavoDataTable
        Get
            ' Like the other table properties this one has no setter. The table is changed through
            ' Tables and then rebound by InitVars.
            Return Me.table_Limit_EmailAlertListCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' The value comes from the backing field, so the mode set on this instance is the one
            ' that serialization sees through this override and that Clone copies.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' The value is not checked; any member of SchemaSerializationMode is stored as given.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Returns the same collection as the base. The shadowing only hides it from designer
            ' serialization.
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
        ' Rebuilds the typed tables the same way the parameterless constructor does, but without
        ' attaching the SchemaChanged handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast assumes the base clone is an instance of this class. InitVars then points the
        ' clone's fields at the clone's own tables, not at this instance's tables.
        Dim cln As dsCALSAVOCompliance = CType(MyBase.Clone,dsCALSAVOCompliance)
        cln.InitVars
        ' The mode is kept in a field rather than in the schema, so it has to be copied
        ' explicitly.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning false keeps designer serialization from writing out the Tables collection.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Returning false likewise keeps the Relations collection from being written out.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The reader itself tells whether the schema is inline. With IncludeSchema, Reset drops
        ' all current tables and data before the rebuild.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Unlike the deserialization constructor, ReadXml here loads schema and rows together,
            ' so the Merge below brings in the rows as well.
            ds.ReadXml(reader)
            ' Names are matched as in the constructor: known tables become typed, and any other
            ' table is left to Merge.
            If (Not (ds.Tables("_Veto")) Is Nothing) Then
                MyBase.Tables.Add(New _VetoDataTable(ds.Tables("_Veto")))
            End If
            If (Not (ds.Tables("_VetoFund")) Is Nothing) Then
                MyBase.Tables.Add(New _VetoFundDataTable(ds.Tables("_VetoFund")))
            End If
            If (Not (ds.Tables("_VetoStock")) Is Nothing) Then
                MyBase.Tables.Add(New _VetoStockDataTable(ds.Tables("_VetoStock")))
            End If
            If (Not (ds.Tables("_Limit_FundGrpAssignCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_FundGrpAssignCalsavoDataTable(ds.Tables("_Limit_FundGrpAssignCalsavo")))
            End If
            If (Not (ds.Tables("_Limit_FundGrpCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_FundGrpCalsavoDataTable(ds.Tables("_Limit_FundGrpCalsavo")))
            End If
            If (Not (ds.Tables("_Limit_StockAttribute")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_StockAttributeDataTable(ds.Tables("_Limit_StockAttribute")))
            End If
            If (Not (ds.Tables("_Limit_StockAttribute_StockName")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_StockAttribute_StockNameDataTable(ds.Tables("_Limit_StockAttribute_StockName")))
            End If
            If (Not (ds.Tables("_Limit_PriceLimitCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_PriceLimitCalsavoDataTable(ds.Tables("_Limit_PriceLimitCalsavo")))
            End If
            If (Not (ds.Tables("_Limit_TenorLimitCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_TenorLimitCalsavoDataTable(ds.Tables("_Limit_TenorLimitCalsavo")))
            End If
            If (Not (ds.Tables("_Limit_TransactionLimitCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_TransactionLimitCalsavoDataTable(ds.Tables("_Limit_TransactionLimitCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOThresholdTierCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOThresholdTierCalsavoDataTable(ds.Tables("aaDORDAVIOThresholdTierCalsavo")))
            End If
            If (Not (ds.Tables("_Limit_ApprovalLimitCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_ApprovalLimitCalsavoDataTable(ds.Tables("_Limit_ApprovalLimitCalsavo")))
            End If
            If (Not (ds.Tables("_Limit_FundGrpLimitType")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_FundGrpLimitTypeDataTable(ds.Tables("_Limit_FundGrpLimitType")))
            End If
            If (Not (ds.Tables("_Limit_FundLimitType")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_FundLimitTypeDataTable(ds.Tables("_Limit_FundLimitType")))
            End If
            If (Not (ds.Tables("_Limit_EmailAlertListCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _Limit_EmailAlertListCalsavoDataTable(ds.Tables("_Limit_EmailAlertListCalsavo")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges is false, and missing tables or columns are added rather than
            ' ignored.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The fields are rebound last, because Reset dropped the earlier tables they pointed
            ' to.
            Me.InitVars
        Else
            ' Without an inline schema the XML is read into the existing typed tables, and
            ' InitVars refreshes the fields afterwards.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Builds the XML schema object by writing this instance's schema into memory and parsing
        ' it back.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required, because the writer leaves the position at the end and the reader
        ' would otherwise start past the schema.
        stream.Position = 0
        ' XmlSchema.Read gets Nothing as its validation handler, so a schema error surfaces as an
        ' exception rather than through a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The parameterless form also asks every table present to rebind its column fields.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Each field is looked up by exact name. A missing table gives Nothing, while a table with
        ' that name that is not of the typed class makes the CType throw InvalidCastException.
        Me.table_Veto = CType(MyBase.Tables("_Veto"),_VetoDataTable)
        ' The serialization constructor's binary path passes false, which skips the table's own
        ' InitVars and only sets the field.
        If (initTable = true) Then
            If (Not (Me.table_Veto) Is Nothing) Then
                Me.table_Veto.InitVars
            End If
        End If
        ' Every block below repeats the same pattern. A table absent from the collection leaves
        ' its field Nothing and is not initialized.
        Me.table_VetoFund = CType(MyBase.Tables("_VetoFund"),_VetoFundDataTable)
        If (initTable = true) Then
            If (Not (Me.table_VetoFund) Is Nothing) Then
                Me.table_VetoFund.InitVars
            End If
        End If
        Me.table_VetoStock = CType(MyBase.Tables("_VetoStock"),_VetoStockDataTable)
        If (initTable = true) Then
            If (Not (Me.table_VetoStock) Is Nothing) Then
                Me.table_VetoStock.InitVars
            End If
        End If
        Me.table_Limit_FundGrpAssignCalsavo = CType(MyBase.Tables("_Limit_FundGrpAssignCalsavo"),_Limit_FundGrpAssignCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Limit_FundGrpAssignCalsavo) Is Nothing) Then
                Me.table_Limit_FundGrpAssignCalsavo.InitVars
            End If
        End If
        Me.table_Limit_FundGrpCalsavo = CType(MyBase.Tables("_Limit_FundGrpCalsavo"),_Limit_FundGrpCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Limit_FundGrpCalsavo) Is Nothing) Then
                Me.table_Limit_FundGrpCalsavo.InitVars
            End If
        End If
        Me.table_Limit_StockAttribute = CType(MyBase.Tables("_Limit_StockAttribute"),_Limit_StockAttributeDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Limit_StockAttribute) Is Nothing) Then
                Me.table_Limit_StockAttribute.InitVars
            End If
        End If
        Me.table_Limit_StockAttribute_StockName = CType(MyBase.Tables("_Limit_StockAttribute_StockName"),_Limit_StockAttribute_StockNameDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Limit_StockAttribute_StockName) Is Nothing) Then
                Me.table_Limit_StockAttribute_StockName.InitVars
            End If
        End If
        Me.table_Limit_PriceLimitCalsavo = CType(MyBase.Tables("_Limit_PriceLimitCalsavo"),_Limit_PriceLimitCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Limit_PriceLimitCalsavo) Is Nothing) Then
                Me.table_Limit_PriceLimitCalsavo.InitVars
            End If
        End If
        Me.table_Limit_TenorLimitCalsavo = CType(MyBase.Tables("_Limit_TenorLimitCalsavo"),_Limit_TenorLimitCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Limit_TenorLimitCalsavo) Is Nothing) Then
                Me.table_Limit_TenorLimitCalsavo.InitVars
            End If
        End If
        Me.table_Limit_TransactionLimitCalsavo = CType(MyBase.Tables("_Limit_TransactionLimitCalsavo"),_Limit_TransactionLimitCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Limit_TransactionLimitCalsavo) Is Nothing) Then
                Me.table_Limit_TransactionLimitCalsavo.InitVars
            End If
        End If
        ' This field name has no underscore after "table" because the table name itself does not
        ' start with one.
        Me.tableaaDORDAVIOThresholdTierCalsavo = CType(MyBase.Tables("aaDORDAVIOThresholdTierCalsavo"),aaDORDAVIOThresholdTierCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOThresholdTierCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOThresholdTierCalsavo.InitVars
            End If
        End If
        Me.table_Limit_ApprovalLimitCalsavo = CType(MyBase.Tables("_Limit_ApprovalLimitCalsavo"),_Limit_ApprovalLimitCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Limit_ApprovalLimitCalsavo) Is Nothing) Then
                Me.table_Limit_ApprovalLimitCalsavo.InitVars
            End If
        End If
        Me.table_Limit_FundGrpLimitType = CType(MyBase.Tables("_Limit_FundGrpLimitType"),_Limit_FundGrpLimitTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Limit_FundGrpLimitType) Is Nothing) Then
                Me.table_Limit_FundGrpLimitType.InitVars
            End If
        End If
        Me.table_Limit_FundLimitType = CType(MyBase.Tables("_Limit_FundLimitType"),_Limit_FundLimitTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Limit_FundLimitType) Is Nothing) Then
                Me.table_Limit_FundLimitType.InitVars
            End If
        End If
        ' The email alert list table is bound last. After this call every typed property reflects
        ' the current Tables collection.
        Me.table_Limit_EmailAlertListCalsavo = CType(MyBase.Tables("_Limit_EmailAlertListCalsavo"),_Limit_EmailAlertListCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.table_Limit_EmailAlertListCalsavo) Is Nothing) Then
                Me.table_Limit_EmailAlertListCalsavo.InitVars
            End If
        End If
    End Sub
    
End Class
End Namespace
