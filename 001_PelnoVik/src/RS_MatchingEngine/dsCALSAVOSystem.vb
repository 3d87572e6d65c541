' Defines a typed DataSet that holds twenty-three typed tables and one relation, each table
' reachable through a read-only property backed by a private field. The default constructor wraps
' InitClass between BeginInit and EndInit. Only after that does it subscribe SchemaChanged to both
' the Tables and Relations collections. The deserialization constructor takes one of two paths.
' For a binary payload it rebinds fields through InitVars. Otherwise it rebuilds the typed tables
' from the XmlSchema string, merges that schema, and then loads the row data. Clone and
' InitializeDerivedDataSet repeat the setup so that a new instance gets its own fields.
#Region "Option Statements"

Option Strict On
Option Explicit On
Option Infer Off

#End Region

Namespace RS_MatchingEngine
  <Global.System.Serializable(), _
   Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
   Global.System.ComponentModel.ToolboxItem(True), _
   Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
   Global.System.Xml.Serialization.XmlRootAttribute("dsCALSAVOSystem"), _
   Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
  Partial Public Class dsCALSAVOSystem
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' The LorvoVexChargesChart property returns this field without looking anything up in Tables,
    ''' so the property yields Nothing for as long as the field is unassigned. The same pattern
    ''' holds for every table field below.
    ''' </summary>
    Private tableLorvoVexChargesChart As LorvoVexChargesChartDataTable

    ''' <summary>
    ''' Paired by name with the chart table above, but the shown code declares no relation between
    ''' the two, so nothing links their rows.
    ''' </summary>
    Private tableLorvoVexChargesCode As LorvoVexChargesCodeDataTable

    Private tableaaDORDAVIOTranMethodCalsavo As aaDORDAVIOTranMethodCalsavoDataTable

    ''' <summary>
    ''' One end of the single relation field declared below, together with the settlement-leg table
    ''' at tableBoAAAPHMSettleLegCalsavo.
    ''' </summary>
    Private tableaaDORDAVIOTransactionCalsavo As aaDORDAVIOTransactionCalsavoDataTable

    Private tableaaDORDAVIOInvestmentTypeCalsavo As aaDORDAVIOInvestmentTypeCalsavoDataTable

    ''' <summary>
    ''' Tables with the p, sp or sp_ prefix are declared in the same way as the others, so they
    ''' serialize and merge exactly like the remaining tables.
    ''' </summary>
    Private tablepaaDORDAVIOTransactionCalsavoList As paaDORDAVIOTransactionCalsavoListDataTable

    Private tablepaaDORDAVIOProductTypeCalsavoLookUp As paaDORDAVIOProductTypeCalsavoLookUpDataTable

    Private tablepaaDORDAVIOTransactionCalsavoCorpLookUp As paaDORDAVIOTransactionCalsavoCorpLookUpDataTable

    Private tablesp_DynamicSQL As sp_DynamicSQLDataTable

    Private tableaaDORDAVIOProductTypeCalsavo As aaDORDAVIOProductTypeCalsavoDataTable

    Private tablepBoAAAPHMSettLegSelectByCPCode As pBoAAAPHMSettLegSelectByCPCodeDataTable

    ''' <summary>
    ''' The other end of the relation named
    ''' FK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo.
    ''' </summary>
    Private tableBoAAAPHMSettleLegCalsavo As BoAAAPHMSettleLegCalsavoDataTable

    Private tableLorvoVexDiminutionPctTrn As LorvoVexDiminutionPctTrnDataTable

    Private tableaaDORDAVIONotification As aaDORDAVIONotificationDataTable

    Private tableaaDORDAVIONotification_FunctionRolePdf As aaDORDAVIONotification_FunctionRolePdfDataTable

    Private tableaaDORDAVIONotification_UserList As aaDORDAVIONotification_UserListDataTable

    Private tableaaDORDAVIOValuationMethodCalsavo As aaDORDAVIOValuationMethodCalsavoDataTable

    Private tablespGetTranValMethod As spGetTranValMethodDataTable

    Private tablespGetTranInvType As spGetTranInvTypeDataTable

    Private tableLorvoVexRollPendingList As LorvoVexRollPendingListDataTable

    Private tableLorvoVexRollPendingListView As LorvoVexRollPendingListViewDataTable

    Private tablespSelectRollPendingList As spSelectRollPendingListDataTable

    ''' <summary>
    ''' This is the last of the twenty-three table fields. Any new table field also needs a matching
    ''' block in the deserialization constructor, or tables of that name arriving in a schema
    ''' payload will not be wrapped in their typed class.
    ''' </summary>
    Private tablesp_LorvoVexRollPendingList As sp_LorvoVexRollPendingListDataTable

    ''' <summary>
    ''' Holds the relation between BoAAAPHMSettleLegCalsavo and aaDORDAVIOTransactionCalsavo. It is set up
    ''' together with the tables rather than read from a payload.
    ''' </summary>
    Private relationFK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo As Global.System.Data.DataRelation

    ''' <summary>
    ''' Starts at IncludeSchema, so a fresh instance writes its schema alongside its data unless a
    ''' caller changes the mode. Clone copies this value explicitly, because the clone's own field
    ''' also starts at IncludeSchema.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Sub New()
      ' Creates an empty DataSet first, so that InitClass below works on a base with no tables or
      ' relations yet.
      MyBase.New()
      ' BeginInit and EndInit bracket InitClass, so the DataSet treats every table and relation
      ' added during setup as one initialisation rather than as separate changes.
      Me.BeginInit()
      Me.InitClass()
      ' A single delegate is attached to both collections. It is attached after InitClass, so
      ' adding the tables during initial setup does not call SchemaChanged, while later additions
      ' or removals do.
      Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
      AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
      AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
      ' EndInit closes the initialisation block opened before InitClass.
      Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
      ' The False argument tells the base constructor not to build the schema from the payload
      ' itself. This constructor then builds it on one of the two paths below.
      MyBase.New(info, context, False)
      ' IsBinarySerialized checks whether the payload was written in binary form. On that path
      ' only InitVars(False) runs, the handlers are attached, and the constructor returns. Neither
      ' XmlSchema nor GetSerializationData is read there.
      If (Me.IsBinarySerialized(info, context) = True) Then
        ' Uses the False overload of InitVars, whereas the schema path below calls InitVars with
        ' no argument.
        Me.InitVars(False)
        Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
        Return
      End If
      ' GetValue throws a SerializationException when the XmlSchema entry is missing, so a
      ' non-binary payload must carry its schema under exactly that name.
      Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
      ' DetermineSchemaSerializationMode reads the mode stored with the payload, not this
      ' instance's field. Only IncludeSchema rebuilds typed tables. Any other mode reads the
      ' schema straight into this instance.
      If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
        ' A scratch DataSet parses the schema text, so the typed tables can be built from its
        ' tables before anything touches this instance.
        Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
        ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        ' Each known name is looked up in the scratch schema, and only the names present are
        ' wrapped in their typed class. For example, a schema holding LorvoVexChargesChart but not
        ' LorvoVexChargesCode adds only the chart table, which leaves the code table out of
        ' Tables.
        If (Not (ds.Tables("LorvoVexChargesChart")) Is Nothing) Then
          MyBase.Tables.Add(New LorvoVexChargesChartDataTable(ds.Tables("LorvoVexChargesChart")))
        End If
        If (Not (ds.Tables("LorvoVexChargesCode")) Is Nothing) Then
          MyBase.Tables.Add(New LorvoVexChargesCodeDataTable(ds.Tables("LorvoVexChargesCode")))
        End If
        If (Not (ds.Tables("aaDORDAVIOTranMethodCalsavo")) Is Nothing) Then
          MyBase.Tables.Add(New aaDORDAVIOTranMethodCalsavoDataTable(ds.Tables("aaDORDAVIOTranMethodCalsavo")))
        End If
        If (Not (ds.Tables("aaDORDAVIOTransactionCalsavo")) Is Nothing) Then
          ' The typed transaction table is added here. If the schema lacks it, the relation that
          ' names this table cannot have it as a member.
          MyBase.Tables.Add(New aaDORDAVIOTransactionCalsavoDataTable(ds.Tables("aaDORDAVIOTransactionCalsavo")))
        End If
        If (Not (ds.Tables("aaDORDAVIOInvestmentTypeCalsavo")) Is Nothing) Then
          MyBase.Tables.Add(New aaDORDAVIOInvestmentTypeCalsavoDataTable(ds.Tables("aaDORDAVIOInvestmentTypeCalsavo")))
        End If
        If (Not (ds.Tables("paaDORDAVIOTransactionCalsavoList")) Is Nothing) Then
          MyBase.Tables.Add(New paaDORDAVIOTransactionCalsavoListDataTable(ds.Tables("paaDORDAVIOTransactionCalsavoList")))
        End If
        If (Not (ds.Tables("paaDORDAVIOProductTypeCalsavoLookUp")) Is Nothing) Then
          MyBase.Tables.Add(New paaDORDAVIOProductTypeCalsavoLookUpDataTable(ds.Tables("paaDORDAVIOProductTypeCalsavoLookUp")))
        End If
        If (Not (ds.Tables("paaDORDAVIOTransactionCalsavoCorpLookUp")) Is Nothing) Then
          MyBase.Tables.Add(New paaDORDAVIOTransactionCalsavoCorpLookUpDataTable(ds.Tables("paaDORDAVIOTransactionCalsavoCorpLookUp")))
        End If
        If (Not (ds.Tables("sp_DynamicSQL")) Is Nothing) Then
          MyBase.Tables.Add(New sp_DynamicSQLDataTable(ds.Tables("sp_DynamicSQL")))
        End If
        If (Not (ds.Tables("aaDORDAVIOProductTypeCalsavo")) Is Nothing) Then
          MyBase.Tables.Add(New aaDORDAVIOProductTypeCalsavoDataTable(ds.Tables("aaDORDAVIOProductTypeCalsavo")))
        End If
        If (Not (ds.Tables("pBoAAAPHMSettLegSelectByCPCode")) Is Nothing) Then
          MyBase.Tables.Add(New pBoAAAPHMSettLegSelectByCPCodeDataTable(ds.Tables("pBoAAAPHMSettLegSelectByCPCode")))
        End If
        If (Not (ds.Tables("BoAAAPHMSettleLegCalsavo")) Is Nothing) Then
          ' The settlement-leg table is checked independently of the transaction table, so a
          ' schema may bring either table without the other.
          MyBase.Tables.Add(New BoAAAPHMSettleLegCalsavoDataTable(ds.Tables("BoAAAPHMSettleLegCalsavo")))
        End If
        If (Not (ds.Tables("LorvoVexDiminutionPctTrn")) Is Nothing) Then
          MyBase.Tables.Add(New LorvoVexDiminutionPctTrnDataTable(ds.Tables("LorvoVexDiminutionPctTrn")))
        End If
        If (Not (ds.Tables("aaDORDAVIONotification")) Is Nothing) Then
          MyBase.Tables.Add(New aaDORDAVIONotificationDataTable(ds.Tables("aaDORDAVIONotification")))
        End If
        If (Not (ds.Tables("aaDORDAVIONotification_FunctionRolePdf")) Is Nothing) Then
          MyBase.Tables.Add(New aaDORDAVIONotification_FunctionRolePdfDataTable(ds.Tables("aaDORDAVIONotification_FunctionRolePdf")))
        End If
        If (Not (ds.Tables("aaDORDAVIONotification_UserList")) Is Nothing) Then
          MyBase.Tables.Add(New aaDORDAVIONotification_UserListDataTable(ds.Tables("aaDORDAVIONotification_UserList")))
        End If
        If (Not (ds.Tables("aaDORDAVIOValuationMethodCalsavo")) Is Nothing) Then
          MyBase.Tables.Add(New aaDORDAVIOValuationMethodCalsavoDataTable(ds.Tables("aaDORDAVIOValuationMethodCalsavo")))
        End If
        If (Not (ds.Tables("spGetTranValMethod")) Is Nothing) Then
          MyBase.Tables.Add(New spGetTranValMethodDataTable(ds.Tables("spGetTranValMethod")))
        End If
        If (Not (ds.Tables("spGetTranInvType")) Is Nothing) Then
          MyBase.Tables.Add(New spGetTranInvTypeDataTable(ds.Tables("spGetTranInvType")))
        End If
        If (Not (ds.Tables("LorvoVexRollPendingList")) Is Nothing) Then
          MyBase.Tables.Add(New LorvoVexRollPendingListDataTable(ds.Tables("LorvoVexRollPendingList")))
        End If
        If (Not (ds.Tables("LorvoVexRollPendingListView")) Is Nothing) Then
          MyBase.Tables.Add(New LorvoVexRollPendingListViewDataTable(ds.Tables("LorvoVexRollPendingListView")))
        End If
        If (Not (ds.Tables("spSelectRollPendingList")) Is Nothing) Then
          MyBase.Tables.Add(New spSelectRollPendingListDataTable(ds.Tables("spSelectRollPendingList")))
        End If
        ' This is the last of the twenty-three name checks, and it runs in the same order as the
        ' field declarations.
        If (Not (ds.Tables("sp_LorvoVexRollPendingList")) Is Nothing) Then
          MyBase.Tables.Add(New sp_LorvoVexRollPendingListDataTable(ds.Tables("sp_LorvoVexRollPendingList")))
        End If
        ' DataSet-level settings are copied before Merge. As a result, the merge runs under the
        ' payload's Locale and CaseSensitive values rather than the defaults of a new instance.
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        ' EnforceConstraints is copied from the payload. The row data loaded later is therefore
        ' checked or left unchecked as the sender had it.
        Me.EnforceConstraints = ds.EnforceConstraints
        ' preserveChanges is False, and MissingSchemaAction.Add lets the merge add any table or
        ' column that is in the schema but not already here. A table name outside the twenty-three
        ' above therefore arrives as a plain DataTable with no typed property.
        Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
        ' Runs after Merge, so it sees the final set of tables and columns.
        Me.InitVars()
      Else
        ' On this path the schema goes straight into this instance, with no scratch DataSet and no
        ' typed wrapping step.
        Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
      End If
      ' Loads the row data into whatever tables now exist. This call must come after the schema
      ' steps, because rows can only land in tables that are already in place.
      Me.GetSerializationData(info, context)
      ' The handlers are attached last, so none of the table additions made during deserialization
      ' raises SchemaChanged.
      Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
      AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
      AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Browsable(False) hides the table from property grids. Content visibility makes designer
    ''' serialization write the table's contents rather than a reference to it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property LorvoVexChargesChart() As LorvoVexChargesChartDataTable
      Get
        ' Returns the cached field rather than calling Tables("LorvoVexChargesChart"). The result
        ' therefore reflects the field, even if the collection has since changed.
        Return Me.tableLorvoVexChargesChart
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property LorvoVexChargesCode() As LorvoVexChargesCodeDataTable
      Get
        Return Me.tableLorvoVexChargesCode
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property aaDORDAVIOTranMethodCalsavo() As aaDORDAVIOTranMethodCalsavoDataTable
      Get
        Return Me.tableaaDORDAVIOTranMethodCalsavo
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property aaDORDAVIOTransactionCalsavo() As aaDORDAVIOTransactionCalsavoDataTable
      Get
        ' One end of the FK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo relation.
        ' Removing or renaming this table also affects that relation.
        Return Me.tableaaDORDAVIOTransactionCalsavo
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property aaDORDAVIOInvestmentTypeCalsavo() As aaDORDAVIOInvestmentTypeCalsavoDataTable
      Get
        Return Me.tableaaDORDAVIOInvestmentTypeCalsavo
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property paaDORDAVIOTransactionCalsavoList() As paaDORDAVIOTransactionCalsavoListDataTable
      Get
        Return Me.tablepaaDORDAVIOTransactionCalsavoList
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property paaDORDAVIOProductTypeCalsavoLookUp() As paaDORDAVIOProductTypeCalsavoLookUpDataTable
      Get
        Return Me.tablepaaDORDAVIOProductTypeCalsavoLookUp
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property paaDORDAVIOTransactionCalsavoCorpLookUp() As paaDORDAVIOTransactionCalsavoCorpLookUpDataTable
      Get
        Return Me.tablepaaDORDAVIOTransactionCalsavoCorpLookUp
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property sp_DynamicSQL() As sp_DynamicSQLDataTable
      Get
        ' Exposed like every other table. Its columns come from the same schema payload rather
        ' than being fixed in the shown code.
        Return Me.tablesp_DynamicSQL
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property aaDORDAVIOProductTypeCalsavo() As aaDORDAVIOProductTypeCalsavoDataTable
      Get
        Return Me.tableaaDORDAVIOProductTypeCalsavo
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property pBoAAAPHMSettLegSelectByCPCode() As pBoAAAPHMSettLegSelectByCPCodeDataTable
      Get
        Return Me.tablepBoAAAPHMSettLegSelectByCPCode
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property BoAAAPHMSettleLegCalsavo() As BoAAAPHMSettleLegCalsavoDataTable
      Get
        ' The other end of the single declared relation. This table is deserialized independently
        ' of the transaction table.
        Return Me.tableBoAAAPHMSettleLegCalsavo
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property LorvoVexDiminutionPctTrn() As LorvoVexDiminutionPctTrnDataTable
      Get
        Return Me.tableLorvoVexDiminutionPctTrn
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property aaDORDAVIONotification() As aaDORDAVIONotificationDataTable
      Get
        Return Me.tableaaDORDAVIONotification
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property aaDORDAVIONotification_FunctionRolePdf() As aaDORDAVIONotification_FunctionRolePdfDataTable
      Get
        Return Me.tableaaDORDAVIONotification_FunctionRolePdf
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property aaDORDAVIONotification_UserList() As aaDORDAVIONotification_UserListDataTable
      Get
        Return Me.tableaaDORDAVIONotification_UserList
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property aaDORDAVIOValuationMethodCalsavo() As aaDORDAVIOValuationMethodCalsavoDataTable
      Get
        Return Me.tableaaDORDAVIOValuationMethodCalsavo
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property spGetTranValMethod() As spGetTranValMethodDataTable
      Get
        Return Me.tablespGetTranValMethod
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property spGetTranInvType() As spGetTranInvTypeDataTable
      Get
        Return Me.tablespGetTranInvType
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property LorvoVexRollPendingList() As LorvoVexRollPendingListDataTable
      Get
        Return Me.tableLorvoVexRollPendingList
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property LorvoVexRollPendingListView() As LorvoVexRollPendingListViewDataTable
      Get
        Return Me.tableLorvoVexRollPendingListView
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property spSelectRollPendingList() As spSelectRollPendingListDataTable
      Get
        Return Me.tablespSelectRollPendingList
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property sp_LorvoVexRollPendingList() As sp_LorvoVexRollPendingListDataTable
      Get
        ' This is the last typed accessor. A new table needs a field, an accessor like this one,
        ' and a name check in the deserialization constructor.
        Return Me.tablesp_LorvoVexRollPendingList
      End Get
    End Property

    ''' <summary>
    ''' Unlike the table properties, this one is browsable and visible to designer serialization, so
    ''' a designer can persist a chosen mode.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
      Get
        ' Returns the stored field. The base DataSet consults this property when it serializes, so
        ' the value set here decides whether the schema travels with the data.
        Return Me._schemaSerializationMode
      End Get
      Set(ByVal value As Global.System.Data.SchemaSerializationMode)
        ' The value is stored without validation and takes effect at the next serialization.
        ' Nothing already written is affected.
        Me._schemaSerializationMode = value
      End Set
    End Property

    ''' <summary>
    ''' Shadows the base property only to mark it Hidden for designer serialization. The collection
    ''' returned is the base one, so changes made through it still raise the SchemaChanged handler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
      Get
        Return MyBase.Tables
      End Get
    End Property

    ''' <summary>
    ''' The same shadowing pattern as Tables. Relations added through this collection also reach the
    ''' SchemaChanged handler attached in the constructors.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
      Get
        Return MyBase.Relations
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
      ' Repeats the default constructor's BeginInit, InitClass and EndInit sequence but attaches
      ' no SchemaChanged handler. An instance set up only through this path therefore does not
      ' react to later schema changes.
      Me.BeginInit()
      Me.InitClass()
      Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
      ' The base Clone copies the schema into a new dsCALSAVOSystem. The cast relies on that, and it
      ' fails if the base ever returns another type.
      Dim cln As dsCALSAVOSystem = CType(MyBase.Clone, dsCALSAVOSystem)
      ' Runs after the base Clone has built the copy's schema, so the clone's fields end up
      ' pointing at the clone's tables rather than at this instance's.
      cln.InitVars()
      ' The copy's field starts at IncludeSchema. Without this line, cloning an instance set to
      ' ExcludeSchema would quietly switch the clone back to IncludeSchema.
      cln.SchemaSerializationMode = Me.SchemaSerializationMode
      Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
      ' Returning False keeps designer serialization from writing the Tables collection, because
      ' the typed properties already carry each table's content.
      Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
      ' Returning False likewise keeps designer serialization from writing Relations.
      Return False
    End Function

  End Class

End Namespace
