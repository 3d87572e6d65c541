' Holds a strongly typed DataSet whose thirty private table fields are exposed through read-only
' properties of matching table types, alongside four DataRelation fields and a schema
' serialization mode. The public constructor runs InitClass between BeginInit and EndInit, then
' listens to both the Tables and Relations collections through SchemaChanged. The serialization
' constructor rebuilds an instance from a SerializationInfo. On binary input it only rewires state
' and hooks the handlers. Otherwise it restores the schema from the stored XmlSchema string,
' either by wrapping each known table in its typed class or by reading the schema straight in, and
' then loads the data. Clone and the SchemaSerializationMode property keep the mode field
' consistent across copies.
Namespace RS_CALSAVOCompliance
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
    ''' Typed reference behind the _Veto property; like every table field here it holds Nothing
    ''' until something assigns it, so the property can return Nothing.
    ''' </summary>
    Private table_Veto As _VetoDataTable
    
    ''' <summary>
    ''' Backing reference for _VetoFund; the property returns whatever this field holds at the
    ''' moment of the call, with no lookup in Tables.
    ''' </summary>
    Private table_VetoFund As _VetoFundDataTable
    
    ''' <summary>
    ''' Backing reference for _VetoStock, read only through its property in the code here.
    ''' </summary>
    Private table_VetoStock As _VetoStockDataTable
    
    ''' <summary>
    ''' Backing reference for _Limit_FundGrpAssignCalsavo; the field has its own typed class so rows
    ''' read through the property need no cast.
    ''' </summary>
    Private table_Limit_FundGrpAssignCalsavo As _Limit_FundGrpAssignCalsavoDataTable
    
    Private table_Limit_FundGrpCalsavo As _Limit_FundGrpCalsavoDataTable
    
    Private table_Limit_StockAttribute As _Limit_StockAttributeDataTable
    
    ''' <summary>
    ''' Backing reference for _Limit_StockAttribute_StockName, a separate table from
    ''' _Limit_StockAttribute with its own typed class and schema name.
    ''' </summary>
    Private table_Limit_StockAttribute_StockName As _Limit_StockAttribute_StockNameDataTable
    
    Private table_Limit_PriceLimitCalsavo As _Limit_PriceLimitCalsavoDataTable
    
    Private table_Limit_TenorLimitCalsavo As _Limit_TenorLimitCalsavoDataTable
    
    Private table_Limit_TransactionLimitCalsavo As _Limit_TransactionLimitCalsavoDataTable
    
    ''' <summary>
    ''' Backing reference for aaDORDAVIOThresholdTierCalsavo; unlike most fields its name has no
    ''' underscore after the table prefix, matching the schema table name checked in the
    ''' serialization constructor.
    ''' </summary>
    Private tableaaDORDAVIOThresholdTierCalsavo As aaDORDAVIOThresholdTierCalsavoDataTable
    
    Private table_Limit_ApprovalLimitCalsavo As _Limit_ApprovalLimitCalsavoDataTable
    
    Private table_Limit_FundGrpLimitType As _Limit_FundGrpLimitTypeDataTable
    
    Private table_Limit_FundLimitType As _Limit_FundLimitTypeDataTable
    
    Private table_Limit_EmailAlertListCalsavo As _Limit_EmailAlertListCalsavoDataTable
    
    ''' <summary>
    ''' From here on the AML_ tables follow the same pattern: one private typed field, one read-only
    ''' property, one name check in the serialization constructor.
    ''' </summary>
    Private tableAML_ClientStatusList As AML_ClientStatusListDataTable
    
    Private tableAML_RiskyRegion As AML_RiskyRegionDataTable
    
    Private tableAML_AlgoParam As AML_AlgoParamDataTable
    
    Private tableAML_ProductGroupCalsavo As AML_ProductGroupCalsavoDataTable
    
    Private tableAML_Rule As AML_RuleDataTable
    
    Private tableAML_BreachWork As AML_BreachWorkDataTable
    
    Private tableAML_BreachAction As AML_BreachActionDataTable
    
    Private tableAML_BreachAttachments As AML_BreachAttachmentsDataTable
    
    ''' <summary>
    ''' Backing reference for sp_AML_RunRulesDynamic, kept as a typed table in the same way as the
    ''' others.
    ''' </summary>
    Private tablesp_AML_RunRulesDynamic As sp_AML_RunRulesDynamicDataTable
    
    Private tableAML_TransactionCodeMapping As AML_TransactionCodeMappingDataTable
    
    Private tableAML_AttributeCodeCalsavo As AML_AttributeCodeCalsavoDataTable
    
    Private tableAML_AttributeCalsavo As AML_AttributeCalsavoDataTable
    
    Private tableAML_CompositeRule As AML_CompositeRuleDataTable
    
    Private tableAML_CompositeRuleDetail As AML_CompositeRuleDetailDataTable
    
    ''' <summary>
    ''' Last of the thirty table fields; the serialization constructor also checks the name
    ''' TmpAMLTOMSImport last.
    ''' </summary>
    Private tableTmpAMLTOMSImport As TmpAMLTOMSImportDataTable
    
    ''' <summary>
    ''' Cached DataRelation reference; like the three that follow it starts as Nothing until
    ''' assigned.
    ''' </summary>
    Private relationFK_AML_AlgoParam_AML_Rule As Global.System.Data.DataRelation
    
    Private relationfk_AML_BreachAttachments_qActionId As Global.System.Data.DataRelation
    
    Private relationFK_AML_CompositeRuleDetail_AML_Rule As Global.System.Data.DataRelation
    
    Private relationFK_AML_CompositeRuleDetail_CompositeRule As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Starts as IncludeSchema, so a new instance writes its schema when serialized unless the
    ''' SchemaSerializationMode setter changes it; Clone copies this value to the copy by hand.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        ' Plain DataSet construction first, so the Tables and Relations collections exist before
        ' InitClass and the handlers use them.
        MyBase.New
        ' InitClass runs between BeginInit and EndInit, so the DataSet treats the table and
        ' relation setup as one initialization, and EndInit completes it at the end.
        Me.BeginInit
        Me.InitClass
        ' One handler instance is attached to both collections, so adding or removing either a
        ' table or a relation after construction calls SchemaChanged. It is attached after
        ' InitClass, so the setup itself raises no calls to it.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' EndInit comes after the handlers are attached, so anything the base DataSet does on
        ' ending initialization already has SchemaChanged listening.
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false tells the base DataSet constructor not to build the schema from info
        ' itself; the rest of this constructor does that work, by one of three paths.
        MyBase.New(info, context, false)
        ' Binary remoting path: the XmlSchema entry is never read here, and the method only calls
        ' InitVars(false), hooks SchemaChanged to both collections and returns early.
        ' GetSerializationData at the end is not reached on this path.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema string is read before the mode check because both remaining branches parse
        ' it, one into a temporary DataSet and one into this instance.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the stored schema describes the tables, and each known one is rebuilt
        ' as its typed class; with any other mode the schema is read straight into this instance
        ' without the typed wrapping.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' A throwaway DataSet parses the schema, so table shapes can be inspected by name
            ' before anything is added to this instance.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each check adds a typed table only if the parsed schema has a table of that exact
            ' name. For example, a schema holding only AML_Rule and AML_BreachWork adds just those
            ' two here, and each of the other twenty-eight checks is skipped.
            If (Not (ds.Tables("_Veto")) Is Nothing) Then
                ' The typed class is built from the parsed DataTable and added to MyBase.Tables;
                ' the handlers are not attached yet, so these adds do not call SchemaChanged.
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
            ' The AML_ checks work the same way as the _Limit_ ones above: a name missing from the
            ' schema adds nothing and raises no error.
            If (Not (ds.Tables("AML_ClientStatusList")) Is Nothing) Then
                MyBase.Tables.Add(New AML_ClientStatusListDataTable(ds.Tables("AML_ClientStatusList")))
            End If
            If (Not (ds.Tables("AML_RiskyRegion")) Is Nothing) Then
                MyBase.Tables.Add(New AML_RiskyRegionDataTable(ds.Tables("AML_RiskyRegion")))
            End If
            If (Not (ds.Tables("AML_AlgoParam")) Is Nothing) Then
                MyBase.Tables.Add(New AML_AlgoParamDataTable(ds.Tables("AML_AlgoParam")))
            End If
            If (Not (ds.Tables("AML_ProductGroupCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New AML_ProductGroupCalsavoDataTable(ds.Tables("AML_ProductGroupCalsavo")))
            End If
            If (Not (ds.Tables("AML_Rule")) Is Nothing) Then
                MyBase.Tables.Add(New AML_RuleDataTable(ds.Tables("AML_Rule")))
            End If
            If (Not (ds.Tables("AML_BreachWork")) Is Nothing) Then
                MyBase.Tables.Add(New AML_BreachWorkDataTable(ds.Tables("AML_BreachWork")))
            End If
            If (Not (ds.Tables("AML_BreachAction")) Is Nothing) Then
                MyBase.Tables.Add(New AML_BreachActionDataTable(ds.Tables("AML_BreachAction")))
            End If
            If (Not (ds.Tables("AML_BreachAttachments")) Is Nothing) Then
                MyBase.Tables.Add(New AML_BreachAttachmentsDataTable(ds.Tables("AML_BreachAttachments")))
            End If
            ' The table name checked here has the sp_ prefix, matching the sp_AML_RunRulesDynamic
            ' field and property.
            If (Not (ds.Tables("sp_AML_RunRulesDynamic")) Is Nothing) Then
                MyBase.Tables.Add(New sp_AML_RunRulesDynamicDataTable(ds.Tables("sp_AML_RunRulesDynamic")))
            End If
            If (Not (ds.Tables("AML_TransactionCodeMapping")) Is Nothing) Then
                MyBase.Tables.Add(New AML_TransactionCodeMappingDataTable(ds.Tables("AML_TransactionCodeMapping")))
            End If
            If (Not (ds.Tables("AML_AttributeCodeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New AML_AttributeCodeCalsavoDataTable(ds.Tables("AML_AttributeCodeCalsavo")))
            End If
            If (Not (ds.Tables("AML_AttributeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New AML_AttributeCalsavoDataTable(ds.Tables("AML_AttributeCalsavo")))
            End If
            If (Not (ds.Tables("AML_CompositeRule")) Is Nothing) Then
                MyBase.Tables.Add(New AML_CompositeRuleDataTable(ds.Tables("AML_CompositeRule")))
            End If
            If (Not (ds.Tables("AML_CompositeRuleDetail")) Is Nothing) Then
                MyBase.Tables.Add(New AML_CompositeRuleDetailDataTable(ds.Tables("AML_CompositeRuleDetail")))
            End If
            ' Last of the thirty name checks; the order of these checks is the order the typed
            ' tables enter the Tables collection.
            If (Not (ds.Tables("TmpAMLTOMSImport")) Is Nothing) Then
                MyBase.Tables.Add(New TmpAMLTOMSImportDataTable(ds.Tables("TmpAMLTOMSImport")))
            End If
            ' Dataset-level settings come from the parsed schema, so the rebuilt instance keeps
            ' the serialized name, XML prefix, namespace, locale and case rule.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is also copied from the parsed schema before Merge, so the merge
            ' and the later data load run under the same constraint setting as the serialized
            ' DataSet.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add brings in anything from the parsed schema that
            ' the name checks did not cover, such as a table with an unlisted name or the
            ' relations, as plain untyped objects. Passing false for preserveChanges means
            ' incoming values win where they overlap.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars runs only after all tables and the merge are in place, so it sees the final
            ' Tables collection.
            Me.InitVars
        Else
            ' With ExcludeSchema the schema is read directly into this instance, which already
            ' carries its own tables, and no typed table is added by name.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' The row data is loaded from info only after the schema exists by either path, since rows
        ' need their tables and columns.
        Me.GetSerializationData(info, context)
        ' The handlers are hooked last, so rebuilding the schema and loading data never call
        ' SchemaChanged; later changes to the collections do.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' Here the handler hooks Me.Relations while the public constructor uses MyBase.Relations;
        ' the shadowing Relations property returns MyBase.Relations, so both reach the same
        ' collection.
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Veto() As _VetoDataTable
        Get
            ' Returns the cached field directly, not Tables("_Veto"), so a table added to Tables
            ' later is seen here only once something updates the field.
            Return Me.table_Veto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _VetoFund() As _VetoFundDataTable
        Get
            ' Same pattern as _Veto: a direct read of the private field with no check, so the
            ' result can be Nothing.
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
            ' Browsable(false) hides this property from the designer property grid, while
            ' DesignerSerializationVisibility.Content lets the designer serialize the table's
            ' contents rather than the reference.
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
            ' Returns the stock-name table, a separate object from the one returned by
            ' _Limit_StockAttribute.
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
            ' Returns the aaDORDAVIOThresholdTierCalsavo table field as it stands, with no lookup
            ' in Tables.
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
            Return Me.table_Limit_EmailAlertListCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AML_ClientStatusList() As AML_ClientStatusListDataTable
        Get
            ' Returns the AML_ClientStatusList field; like the other AML_ properties it has only a
            ' getter, so callers cannot swap the table reference.
            Return Me.tableAML_ClientStatusList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AML_RiskyRegion() As AML_RiskyRegionDataTable
        Get
            Return Me.tableAML_RiskyRegion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AML_AlgoParam() As AML_AlgoParamDataTable
        Get
            Return Me.tableAML_AlgoParam
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AML_ProductGroupCalsavo() As AML_ProductGroupCalsavoDataTable
        Get
            Return Me.tableAML_ProductGroupCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AML_Rule() As AML_RuleDataTable
        Get
            ' Returns the AML_Rule table field.
            Return Me.tableAML_Rule
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AML_BreachWork() As AML_BreachWorkDataTable
        Get
            Return Me.tableAML_BreachWork
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AML_BreachAction() As AML_BreachActionDataTable
        Get
            Return Me.tableAML_BreachAction
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AML_BreachAttachments() As AML_BreachAttachmentsDataTable
        Get
            ' Returns the AML_BreachAttachments table field.
            Return Me.tableAML_BreachAttachments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_AML_RunRulesDynamic() As sp_AML_RunRulesDynamicDataTable
        Get
            ' Returns the sp_AML_RunRulesDynamic table field typed as its own class, so callers
            ' read its rows without casting.
            Return Me.tablesp_AML_RunRulesDynamic
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AML_TransactionCodeMapping() As AML_TransactionCodeMappingDataTable
        Get
            Return Me.tableAML_TransactionCodeMapping
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AML_AttributeCodeCalsavo() As AML_AttributeCodeCalsavoDataTable
        Get
            Return Me.tableAML_AttributeCodeCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AML_AttributeCalsavo() As AML_AttributeCalsavoDataTable
        Get
            Return Me.tableAML_AttributeCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AML_CompositeRule() As AML_CompositeRuleDataTable
        Get
            ' Returns the AML_CompositeRule table field; AML_CompositeRuleDetail below is a
            ' separate table with its own field.
            Return Me.tableAML_CompositeRule
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AML_CompositeRuleDetail() As AML_CompositeRuleDetailDataTable
        Get
            Return Me.tableAML_CompositeRuleDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TmpAMLTOMSImport() As TmpAMLTOMSImportDataTable
        Get
            ' Returns the last typed table field, TmpAMLTOMSImport.
            Return Me.tableTmpAMLTOMSImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Overrides the base property so the value comes from the private field, which starts
            ' as IncludeSchema and which Clone copies.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' No check is made on the value; whatever mode is set here is what Clone passes on to
            ' its copy.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadows the base property only to mark it Hidden for designer serialization, and it
            ' returns the very same base collection, so the typed properties are the ones the
            ' designer serializes as Content.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Same as Tables: the base relation collection, hidden from designer serialization,
            ' with no copy made.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' The base DataSet calls this override when it needs the typed schema built on an existing
        ' instance, and it repeats the constructor's BeginInit, InitClass, EndInit order without
        ' attaching the handlers again.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies the structure without the rows and creates an instance of this
        ' same type, so the cast to dsCALSAVOCompliance holds.
        Dim cln As dsCALSAVOCompliance = CType(MyBase.Clone,dsCALSAVOCompliance)
        ' InitVars runs on the copy, not on Me, so the copy's state is set up against the copy's
        ' own Tables collection.
        cln.InitVars
        ' The base Clone cannot see this class's private mode field, and a fresh instance starts
        ' from the field initializer. For example, if Me is set to ExcludeSchema, the copy would
        ' report IncludeSchema without this line.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
End Class
End Namespace
