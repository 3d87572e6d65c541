' Holds a strongly typed DataSet of twenty-three typed tables and one stored data relation, with
' each table reached through a read-only property backed by a private field. There are two ways to
' build it. The public constructor sets up the schema in memory. The protected serialization
' constructor rebuilds it from a SerializationInfo: binary payloads only rebind the typed fields,
' while XML payloads rebuild typed tables from an embedded schema string and then load row data.
' Both constructors attach one SchemaChanged handler to the Tables and Relations collections, and
' only after setup is done. Clone and InitializeDerivedDataSet return copies or rebuilt sets with
' the same typed layout and serialization mode.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_CALSAVOSystem
    
    <System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("dsCALSAVOSystem"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Partial Public Class dsCALSAVOSystem
        Inherits DataSet
        
        ''' <summary>
        ''' Each table field caches the typed wrapper for one table in MyBase.Tables. The properties
        ''' return these fields directly, so a field that was never bound yields Nothing rather than
        ''' a lookup by name.
        ''' </summary>
        Private tableLorvoVexChargesChart As LorvoVexChargesChartDataTable
        
        Private tableLorvoVexChargesCode As LorvoVexChargesCodeDataTable
        
        Private tableaaDORDAVIOTranMethodCalsavo As aaDORDAVIOTranMethodCalsavoDataTable
        
        Private tableaaDORDAVIOTransactionCalsavo As aaDORDAVIOTransactionCalsavoDataTable
        
        Private tableaaDORDAVIOInvestmentTypeCalsavo As aaDORDAVIOInvestmentTypeCalsavoDataTable
        
        Private tablepaaDORDAVIOTransactionCalsavoList As paaDORDAVIOTransactionCalsavoListDataTable
        
        Private tablepaaDORDAVIOProductTypeCalsavoLookUp As paaDORDAVIOProductTypeCalsavoLookUpDataTable
        
        Private tablepaaDORDAVIOTransactionCalsavoCorpLookUp As paaDORDAVIOTransactionCalsavoCorpLookUpDataTable
        
        ''' <summary>
        ''' Typed tables named with an sp prefix sit in the same collection as the entity tables and
        ''' are serialized, cloned and merged in exactly the same way.
        ''' </summary>
        Private tablesp_DynamicSQL As sp_DynamicSQLDataTable
        
        Private tableaaDORDAVIOProductTypeCalsavo As aaDORDAVIOProductTypeCalsavoDataTable
        
        Private tablepBoAAAPHMSettLegSelectByCPCode As pBoAAAPHMSettLegSelectByCPCodeDataTable
        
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
        
        Private tablesp_LorvoVexRollPendingList As sp_LorvoVexRollPendingListDataTable
        
        ''' <summary>
        ''' The only DataRelation this class keeps in a field; it links BoAAAPHMSettleLegCalsavo and
        ''' aaDORDAVIOTransactionCalsavo. A maintainer who renames either table must keep the
        ''' relation consistent with both.
        ''' </summary>
        Private relationFK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo As DataRelation
        
        ''' <summary>
        ''' Starts as IncludeSchema, so a new instance embeds its XML schema when serialized unless
        ''' a caller changes the mode through the SchemaSerializationMode property.
        ''' </summary>
        Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' BeginInit and EndInit bracket InitClass, so the DataSet treats table and relation
            ' setup as one initialization phase rather than as separate edits.
            Me.BeginInit
            Me.InitClass
            ' One delegate instance is shared by both collections, so adding or removing either a
            ' table or a relation leads to the same SchemaChanged routine.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            ' The handler is attached only after InitClass has run, so building the initial tables
            ' and relations does not raise SchemaChanged for this instance.
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' Passing false tells the base DataSet constructor not to build the schema itself,
            ' because this constructor restores the typed schema on its own along one of the two
            ' paths below.
            MyBase.New(info, context, false)
            ' Binary payloads take a short path. Only InitVars(false) runs to rebind the typed
            ' fields, the handlers are attached, and the method returns before any XML schema
            ' string is read.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                ' This early return skips the schema reading and GetSerializationData below, so
                ' those steps apply only to the XML form.
                Return
            End If
            ' The XmlSchema entry holds the schema text that both XML branches parse. If the entry
            ' is absent, GetValue throws and construction fails here.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' IncludeSchema means the payload carries a full schema, which is rebuilt into typed
            ' tables. Any other mode reads the schema straight into this instance in the Else
            ' branch.
            If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
                ' A plain scratch DataSet parses the schema first, so every table can be looked up
                ' by name before it is wrapped in its typed class.
                Dim ds As DataSet = New DataSet
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                ' Each known table name is checked separately. For example, if the schema holds
                ' only LorvoVexChargesChart and aaDORDAVIONotification, just those two typed
                ' wrappers are added and the other twenty-one blocks are skipped.
                If (Not (ds.Tables("LorvoVexChargesChart")) Is Nothing) Then
                    MyBase.Tables.Add(New LorvoVexChargesChartDataTable(ds.Tables("LorvoVexChargesChart")))
                End If
                If (Not (ds.Tables("LorvoVexChargesCode")) Is Nothing) Then
                    MyBase.Tables.Add(New LorvoVexChargesCodeDataTable(ds.Tables("LorvoVexChargesCode")))
                End If
                If (Not (ds.Tables("aaDORDAVIOTranMethodCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOTranMethodCalsavoDataTable(ds.Tables("aaDORDAVIOTranMethodCalsavo")))
                End If
                ' The transaction table is added before the settle-leg table further down, but the
                ' relation between them is not created here. This branch only adds tables, and
                ' InitVars runs afterward.
                If (Not (ds.Tables("aaDORDAVIOTransactionCalsavo")) Is Nothing) Then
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
                ' The settle-leg table is wrapped on its own here, like every other table, so a
                ' schema that holds it without the transaction table still deserializes without
                ' error at this step.
                If (Not (ds.Tables("BoAAAPHMSettleLegCalsavo")) Is Nothing) Then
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
                If (Not (ds.Tables("sp_LorvoVexRollPendingList")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_LorvoVexRollPendingListDataTable(ds.Tables("sp_LorvoVexRollPendingList")))
                End If
                ' The name, prefix, namespace, locale and case sensitivity are copied from the
                ' parsed schema, so this instance matches what was serialized and not its own
                ' defaults.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                ' EnforceConstraints is copied before the Merge, so the merge below runs under the
                ' same constraint setting the serialized set had.
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge with preserveChanges set to false and MissingSchemaAction.Add brings in
                ' any tables, columns or relations from the schema that the typed blocks above did
                ' not add.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' InitVars runs after the Merge, so the typed fields bind to the tables now
                ' present in the collection, including those just added by name above.
                Me.InitVars
            Else
                ' Under ExcludeSchema, the schema text is read straight into this instance without
                ' the scratch set or the typed wrapping steps above.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Row data is loaded only now, after one of the two branches has put the schema in
            ' place, so rows have columns to land in.
            Me.GetSerializationData(info, context)
            ' As in the public constructor, the handler is attached last, so table and relation
            ' changes made during deserialization do not reach SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexChargesChart() As LorvoVexChargesChartDataTable
            Get
                ' Returns the cached field, not a lookup in Tables by name, so the result is
                ' whatever was last bound to this field.
                Return Me.tableLorvoVexChargesChart
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexChargesCode() As LorvoVexChargesCodeDataTable
            Get
                Return Me.tableLorvoVexChargesCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOTranMethodCalsavo() As aaDORDAVIOTranMethodCalsavoDataTable
            Get
                ' This method-lookup table has no relation stored in this class; any link to other
                ' tables lives only in row data.
                Return Me.tableaaDORDAVIOTranMethodCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOTransactionCalsavo() As aaDORDAVIOTransactionCalsavoDataTable
            Get
                ' This table is the other side of the relation held in
                ' relationFK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo.
                Return Me.tableaaDORDAVIOTransactionCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOInvestmentTypeCalsavo() As aaDORDAVIOInvestmentTypeCalsavoDataTable
            Get
                ' The investment-type table has no stored relation, so its rows can be added or
                ' removed without touching any relation field.
                Return Me.tableaaDORDAVIOInvestmentTypeCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property paaDORDAVIOTransactionCalsavoList() As paaDORDAVIOTransactionCalsavoListDataTable
            Get
                ' The list and look-up tables below are reached through typed fields in the same
                ' way as the entity tables.
                Return Me.tablepaaDORDAVIOTransactionCalsavoList
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property paaDORDAVIOProductTypeCalsavoLookUp() As paaDORDAVIOProductTypeCalsavoLookUpDataTable
            Get
                Return Me.tablepaaDORDAVIOProductTypeCalsavoLookUp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property paaDORDAVIOTransactionCalsavoCorpLookUp() As paaDORDAVIOTransactionCalsavoCorpLookUpDataTable
            Get
                Return Me.tablepaaDORDAVIOTransactionCalsavoCorpLookUp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_DynamicSQL() As sp_DynamicSQLDataTable
            Get
                ' The dynamic SQL table has a fixed typed shape here, so a result with other
                ' columns would have to be merged under MissingSchemaAction rules and not through
                ' this property.
                Return Me.tablesp_DynamicSQL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOProductTypeCalsavo() As aaDORDAVIOProductTypeCalsavoDataTable
            Get
                Return Me.tableaaDORDAVIOProductTypeCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pBoAAAPHMSettLegSelectByCPCode() As pBoAAAPHMSettLegSelectByCPCodeDataTable
            Get
                ' This select-by-code table and BoAAAPHMSettleLegCalsavo are separate tables; only
                ' the latter takes part in the stored relation.
                Return Me.tablepBoAAAPHMSettLegSelectByCPCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoAAAPHMSettleLegCalsavo() As BoAAAPHMSettleLegCalsavoDataTable
            Get
                ' This table is one side of the only relation kept in a field. Its rows may be
                ' checked against aaDORDAVIOTransactionCalsavo when constraints are enforced.
                Return Me.tableBoAAAPHMSettleLegCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexDiminutionPctTrn() As LorvoVexDiminutionPctTrnDataTable
            Get
                ' Like the other table properties, this has no setter, so callers change the
                ' contents of the table but never replace which table the property returns.
                Return Me.tableLorvoVexDiminutionPctTrn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIONotification() As aaDORDAVIONotificationDataTable
            Get
                ' The three notification tables are independent in this class; no relation field
                ' joins them.
                Return Me.tableaaDORDAVIONotification
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIONotification_FunctionRolePdf() As aaDORDAVIONotification_FunctionRolePdfDataTable
            Get
                Return Me.tableaaDORDAVIONotification_FunctionRolePdf
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIONotification_UserList() As aaDORDAVIONotification_UserListDataTable
            Get
                Return Me.tableaaDORDAVIONotification_UserList
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOValuationMethodCalsavo() As aaDORDAVIOValuationMethodCalsavoDataTable
            Get
                Return Me.tableaaDORDAVIOValuationMethodCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spGetTranValMethod() As spGetTranValMethodDataTable
            Get
                ' The two spGetTran tables are stored and serialized apart from the
                ' valuation-method and investment-type tables, even though their names are alike.
                Return Me.tablespGetTranValMethod
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spGetTranInvType() As spGetTranInvTypeDataTable
            Get
                Return Me.tablespGetTranInvType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexRollPendingList() As LorvoVexRollPendingListDataTable
            Get
                ' The four roll-pending tables are separate typed tables and share no relation
                ' here, so filling one does not fill or check the others.
                Return Me.tableLorvoVexRollPendingList
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexRollPendingListView() As LorvoVexRollPendingListViewDataTable
            Get
                Return Me.tableLorvoVexRollPendingListView
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spSelectRollPendingList() As spSelectRollPendingListDataTable
            Get
                Return Me.tablespSelectRollPendingList
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_LorvoVexRollPendingList() As sp_LorvoVexRollPendingListDataTable
            Get
                Return Me.tablesp_LorvoVexRollPendingList
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As SchemaSerializationMode
            Get
                ' The override keeps its own field instead of base storage, which is why Clone has
                ' to copy it by hand.
                Return Me._schemaSerializationMode
            End Get
            Set
                ' Any mode value is accepted here. The mode then decides which branch the
                ' serialization constructor takes when a serialized copy is read back.
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As DataTableCollection
            Get
                ' Shadows with Hidden visibility keeps designer code serialization from writing
                ' out the table collection while still returning the base collection unchanged.
                Return MyBase.Tables
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As DataRelationCollection
            Get
                ' The relations collection is hidden in the same way as Tables, and it returns the
                ' base collection.
                Return MyBase.Relations
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            ' The base DataSet can rebuild the typed schema through this override, using the same
            ' bracketed InitClass setup as the public constructor but without attaching the change
            ' handlers.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataSet
            ' The base Clone copies structure but not rows, and it creates an instance of the
            ' runtime type, so the cast to dsCALSAVOSystem succeeds.
            Dim cln As dsCALSAVOSystem = CType(MyBase.Clone,dsCALSAVOSystem)
            ' The copied tables are new objects, so InitVars must rebind the clone's typed fields.
            ' Otherwise its properties would not return its own tables.
            cln.InitVars
            ' The mode is copied explicitly because the clone otherwise keeps the IncludeSchema
            ' default from its field initializer.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' Returning false stops designer serialization from emitting the Tables collection as
            ' code.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            ' Returning false stops designer serialization from emitting the Relations collection
            ' as code, matching the hidden Relations property.
            Return false
        End Function
        
    End Class
    
End Namespace
