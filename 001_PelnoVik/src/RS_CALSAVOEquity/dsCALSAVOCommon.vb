' Holds a strongly typed System.Data.DataSet with nineteen table fields, each exposed through a
' read-only property, and rebuilds that layout when the set is deserialized in binary format, from
' SerializationInfo carrying an XML schema string, or from an XmlReader. The XML restoring paths
' follow one sequence: load into a scratch DataSet, wrap each known table name in its typed table
' class, copy the scratch set's naming, locale and constraint settings, merge, then call InitVars.
' Every constructor subscribes SchemaChanged to both the Tables and Relations collections only
' after InitClass or the restore steps have run. SchemaSerializationMode defaults to
' IncludeSchema, chooses which restoring branch runs, and is carried over on Clone.
Namespace RS_CALSAVOEquity
    
    <System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("dsCALSAVOCommon"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Partial Public Class dsCALSAVOCommon
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Each table field is read only through its matching property getter, which hands back the
        ''' field as it stands rather than looking the table up by name in Tables, so it reflects
        ''' whatever InitClass or InitVars last left there.
        ''' </summary>
        Private tableaaDORDAVIOCityCalsavo As aaDORDAVIOCityCalsavoDataTable
        
        Private tableaaDORDAVIOCommonHolidayCalsavo As aaDORDAVIOCommonHolidayCalsavoDataTable
        
        Private tableaaDORDAVIOCountryCalsavo As aaDORDAVIOCountryCalsavoDataTable
        
        Private tableaaDORDAVIODataTypeCalsavo As aaDORDAVIODataTypeCalsavoDataTable
        
        Private tableaaDORDAVIOHolidayCalsavo As aaDORDAVIOHolidayCalsavoDataTable
        
        Private tableaaDORDAVIOLanguageCalsavo As aaDORDAVIOLanguageCalsavoDataTable
        
        Private tableaaDORDAVIOStateCalsavo As aaDORDAVIOStateCalsavoDataTable
        
        ''' <summary>
        ''' Like the other table fields, its type is the typed table class whose constructor takes a
        ''' plain DataTable when the set is rebuilt from a schema.
        ''' </summary>
        Private tablepaaDORDAVIOCurrencyCalsavoLookUp As paaDORDAVIOCurrencyCalsavoLookUpDataTable
        
        Private tablepDynamicLookUp As pDynamicLookUpDataTable
        
        Private tableaaDORDAVIOSectorKLSECalsavo As aaDORDAVIOSectorKLSECalsavoDataTable
        
        Private tableaaDORDAVIOCurrencyCalsavo As aaDORDAVIOCurrencyCalsavoDataTable
        
        Private tableStockViewDropList As StockViewDropListDataTable
        
        Private tablepExecQuery As pExecQueryDataTable
        
        Private tableaaDORDAVIOExchangeCalsavo As aaDORDAVIOExchangeCalsavoDataTable
        
        Private tableaaDORDAVIOSectorInternalCalsavo As aaDORDAVIOSectorInternalCalsavoDataTable
        
        Private tableAPI_Currency As API_CurrencyDataTable
        
        Private tablespGetRSPData As spGetRSPDataDataTable
        
        Private tableaaDORDAVIOSecurityHolidayCalsavo As aaDORDAVIOSecurityHolidayCalsavoDataTable
        
        Private tableaaDORDAVIOCompanyCalsavo As aaDORDAVIOCompanyCalsavoDataTable
        
        ''' <summary>
        ''' Defaults to IncludeSchema, so a new instance embeds its XML schema when serialized; the
        ''' deserializing constructor and ReadXmlSerializable then take their schema-reading branch
        ''' unless the mode was changed before writing.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The base constructor runs first so the Tables and Relations collections exist before
            ' InitClass works on them.
            MyBase.New
            ' BeginInit and EndInit bracket the setup as an ISupportInitialize pair, so the set
            ' counts as initializing until EndInit runs after the handlers are attached.
            Me.BeginInit
            Me.InitClass
            ' One handler instance serves both collections, so adding or removing either a table
            ' or a relation reaches SchemaChanged; it is attached after InitClass, so tables added
            ' during setup do not reach it.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' Passing False as the base's schema-building flag stops the base from building the
            ' XML-format schema itself, leaving this constructor to choose how the layout is
            ' rebuilt below.
            MyBase.New(info, context, false)
            ' Binary remoting format: the base constructor has already restored the data, so only
            ' InitVars(False) and the handlers remain, and the XmlSchema entry is never read on
            ' this path.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' XML format: the stored schema string is needed by both branches below, so it is read
            ' before the mode is checked.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
            ' IncludeSchema rebuilds the typed tables from the stored schema through a scratch
            ' DataSet; any other mode reads the string straight into this set.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ' Only the schema is loaded into ds, so its tables are empty; rows arrive later
                ' through GetSerializationData.
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                ' Each known name is wrapped in its typed class only when the schema holds it; a
                ' schema lacking, say, pExecQuery leaves this set with no pExecQuery table at all
                ' rather than an empty one.
                If (Not (ds.Tables("aaDORDAVIOCityCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOCityCalsavoDataTable(ds.Tables("aaDORDAVIOCityCalsavo")))
                End If
                If (Not (ds.Tables("aaDORDAVIOCommonHolidayCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOCommonHolidayCalsavoDataTable(ds.Tables("aaDORDAVIOCommonHolidayCalsavo")))
                End If
                If (Not (ds.Tables("aaDORDAVIOCountryCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOCountryCalsavoDataTable(ds.Tables("aaDORDAVIOCountryCalsavo")))
                End If
                If (Not (ds.Tables("aaDORDAVIODataTypeCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIODataTypeCalsavoDataTable(ds.Tables("aaDORDAVIODataTypeCalsavo")))
                End If
                If (Not (ds.Tables("aaDORDAVIOHolidayCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOHolidayCalsavoDataTable(ds.Tables("aaDORDAVIOHolidayCalsavo")))
                End If
                If (Not (ds.Tables("aaDORDAVIOLanguageCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOLanguageCalsavoDataTable(ds.Tables("aaDORDAVIOLanguageCalsavo")))
                End If
                If (Not (ds.Tables("aaDORDAVIOStateCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOStateCalsavoDataTable(ds.Tables("aaDORDAVIOStateCalsavo")))
                End If
                If (Not (ds.Tables("paaDORDAVIOCurrencyCalsavoLookUp")) Is Nothing) Then
                    MyBase.Tables.Add(New paaDORDAVIOCurrencyCalsavoLookUpDataTable(ds.Tables("paaDORDAVIOCurrencyCalsavoLookUp")))
                End If
                If (Not (ds.Tables("pDynamicLookUp")) Is Nothing) Then
                    MyBase.Tables.Add(New pDynamicLookUpDataTable(ds.Tables("pDynamicLookUp")))
                End If
                If (Not (ds.Tables("aaDORDAVIOSectorKLSECalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOSectorKLSECalsavoDataTable(ds.Tables("aaDORDAVIOSectorKLSECalsavo")))
                End If
                If (Not (ds.Tables("aaDORDAVIOCurrencyCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOCurrencyCalsavoDataTable(ds.Tables("aaDORDAVIOCurrencyCalsavo")))
                End If
                If (Not (ds.Tables("StockViewDropList")) Is Nothing) Then
                    MyBase.Tables.Add(New StockViewDropListDataTable(ds.Tables("StockViewDropList")))
                End If
                If (Not (ds.Tables("pExecQuery")) Is Nothing) Then
                    MyBase.Tables.Add(New pExecQueryDataTable(ds.Tables("pExecQuery")))
                End If
                If (Not (ds.Tables("aaDORDAVIOExchangeCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOExchangeCalsavoDataTable(ds.Tables("aaDORDAVIOExchangeCalsavo")))
                End If
                If (Not (ds.Tables("aaDORDAVIOSectorInternalCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOSectorInternalCalsavoDataTable(ds.Tables("aaDORDAVIOSectorInternalCalsavo")))
                End If
                If (Not (ds.Tables("API_Currency")) Is Nothing) Then
                    MyBase.Tables.Add(New API_CurrencyDataTable(ds.Tables("API_Currency")))
                End If
                If (Not (ds.Tables("spGetRSPData")) Is Nothing) Then
                    MyBase.Tables.Add(New spGetRSPDataDataTable(ds.Tables("spGetRSPData")))
                End If
                If (Not (ds.Tables("aaDORDAVIOSecurityHolidayCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOSecurityHolidayCalsavoDataTable(ds.Tables("aaDORDAVIOSecurityHolidayCalsavo")))
                End If
                If (Not (ds.Tables("aaDORDAVIOCompanyCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOCompanyCalsavoDataTable(ds.Tables("aaDORDAVIOCompanyCalsavo")))
                End If
                ' Naming, locale, case and constraint settings are copied before the Merge so the
                ' merge runs under the source's CaseSensitive and EnforceConstraints values.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge with preserveChanges False and MissingSchemaAction.Add brings over
                ' relations, constraints and any table of ds outside the nineteen names above;
                ' such an extra table lands here as a plain DataTable with no typed property.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' Called after Merge so it runs against the final table collection; the
                ' parameterless overload forwards True.
                Me.InitVars
            Else
                ' The schema goes straight into this set, with no typed wrapping and no InitVars
                ' call on this branch.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Row data is read last, into whichever layout the branch above produced; reading it
            ' earlier would find no tables to fill.
            Me.GetSerializationData(info, context)
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            ' Attached only now so the table additions and merge above do not reach SchemaChanged.
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOCityCalsavo() As aaDORDAVIOCityCalsavoDataTable
            Get
                ' Read-only, so callers fill or clear the table but cannot swap it; Browsable
                ' False hides it from property grids while Content visibility tells the designer
                ' to persist the table's contents rather than the reference.
                Return Me.tableaaDORDAVIOCityCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOCommonHolidayCalsavo() As aaDORDAVIOCommonHolidayCalsavoDataTable
            Get
                Return Me.tableaaDORDAVIOCommonHolidayCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOCountryCalsavo() As aaDORDAVIOCountryCalsavoDataTable
            Get
                Return Me.tableaaDORDAVIOCountryCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIODataTypeCalsavo() As aaDORDAVIODataTypeCalsavoDataTable
            Get
                Return Me.tableaaDORDAVIODataTypeCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOHolidayCalsavo() As aaDORDAVIOHolidayCalsavoDataTable
            Get
                Return Me.tableaaDORDAVIOHolidayCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOLanguageCalsavo() As aaDORDAVIOLanguageCalsavoDataTable
            Get
                Return Me.tableaaDORDAVIOLanguageCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOStateCalsavo() As aaDORDAVIOStateCalsavoDataTable
            Get
                Return Me.tableaaDORDAVIOStateCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property paaDORDAVIOCurrencyCalsavoLookUp() As paaDORDAVIOCurrencyCalsavoLookUpDataTable
            Get
                Return Me.tablepaaDORDAVIOCurrencyCalsavoLookUp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pDynamicLookUp() As pDynamicLookUpDataTable
            Get
                ' Returns the field directly, so if the restored schema held no pDynamicLookUp
                ' table, the value here depends on what InitVars set rather than on a lookup in
                ' Tables.
                Return Me.tablepDynamicLookUp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOSectorKLSECalsavo() As aaDORDAVIOSectorKLSECalsavoDataTable
            Get
                Return Me.tableaaDORDAVIOSectorKLSECalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOCurrencyCalsavo() As aaDORDAVIOCurrencyCalsavoDataTable
            Get
                Return Me.tableaaDORDAVIOCurrencyCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property StockViewDropList() As StockViewDropListDataTable
            Get
                Return Me.tableStockViewDropList
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pExecQuery() As pExecQueryDataTable
            Get
                ' Same pattern as the other table properties: no lookup by name, just the cached
                ' field.
                Return Me.tablepExecQuery
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOExchangeCalsavo() As aaDORDAVIOExchangeCalsavoDataTable
            Get
                Return Me.tableaaDORDAVIOExchangeCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOSectorInternalCalsavo() As aaDORDAVIOSectorInternalCalsavoDataTable
            Get
                Return Me.tableaaDORDAVIOSectorInternalCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property API_Currency() As API_CurrencyDataTable
            Get
                ' As with the other tables, code that needs API_Currency after deserialization
                ' should read it through this property only after the constructor or
                ' ReadXmlSerializable has finished, since both call InitVars as their last table
                ' step.
                Return Me.tableAPI_Currency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spGetRSPData() As spGetRSPDataDataTable
            Get
                Return Me.tablespGetRSPData
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOSecurityHolidayCalsavo() As aaDORDAVIOSecurityHolidayCalsavoDataTable
            Get
                Return Me.tableaaDORDAVIOSecurityHolidayCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOCompanyCalsavo() As aaDORDAVIOCompanyCalsavoDataTable
            Get
                ' Last of the nineteen table properties; its table is also the last one checked in
                ' both rebuild loops, so it is added after all the others.
                Return Me.tableaaDORDAVIOCompanyCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
            Get
                ' Overrides the base property so the value lives in _schemaSerializationMode,
                ' which the base DataSet consults when it serializes.
                Return Me._schemaSerializationMode
            End Get
            Set
                ' No check is made; whatever mode is stored here decides how the set is written
                ' and is copied by Clone.
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
            Get
                ' Shadows the base property only to give it Hidden designer visibility; it returns
                ' the same collection object as MyBase.Tables.
                Return MyBase.Tables
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
            Get
                ' Same as Tables: the base collection, hidden from designer serialization.
                Return MyBase.Relations
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            ' The base DataSet calls this when it deserializes a set written with ExcludeSchema,
            ' so the typed layout comes from InitClass instead of a stored schema; the
            ' BeginInit/EndInit pair matches the public constructor.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataSet
            ' MyBase.Clone creates an instance of the runtime type and copies structure without
            ' rows, so the cast to dsCALSAVOCommon succeeds.
            Dim cln As dsCALSAVOCommon = CType(MyBase.Clone,dsCALSAVOCommon)
            cln.InitVars
            ' Copied explicitly because the mode sits in a private field; without this a clone of
            ' an ExcludeSchema set would fall back to the IncludeSchema default.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' Returning False keeps the designer from persisting the Tables collection as code.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            ' Same as ShouldSerializeTables, for the Relations collection.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            ' Reads the mode from the incoming XML; IncludeSchema means the reader carries schema
            ' and data together.
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset first empties the current tables and relations, so adding typed tables
                ' with the same names below cannot collide with ones already present.
                Me.Reset
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ' Unlike the deserializing constructor, one ReadXml call loads both schema and
                ' rows, so the merge below brings the data too.
                ds.ReadXml(reader)
                ' Same name-by-name wrapping as the deserializing constructor; the order of these
                ' checks sets the order of the typed tables in Tables.
                If (Not (ds.Tables("aaDORDAVIOCityCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOCityCalsavoDataTable(ds.Tables("aaDORDAVIOCityCalsavo")))
                End If
                If (Not (ds.Tables("aaDORDAVIOCommonHolidayCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOCommonHolidayCalsavoDataTable(ds.Tables("aaDORDAVIOCommonHolidayCalsavo")))
                End If
                If (Not (ds.Tables("aaDORDAVIOCountryCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOCountryCalsavoDataTable(ds.Tables("aaDORDAVIOCountryCalsavo")))
                End If
                If (Not (ds.Tables("aaDORDAVIODataTypeCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIODataTypeCalsavoDataTable(ds.Tables("aaDORDAVIODataTypeCalsavo")))
                End If
                If (Not (ds.Tables("aaDORDAVIOHolidayCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOHolidayCalsavoDataTable(ds.Tables("aaDORDAVIOHolidayCalsavo")))
                End If
                If (Not (ds.Tables("aaDORDAVIOLanguageCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOLanguageCalsavoDataTable(ds.Tables("aaDORDAVIOLanguageCalsavo")))
                End If
                If (Not (ds.Tables("aaDORDAVIOStateCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOStateCalsavoDataTable(ds.Tables("aaDORDAVIOStateCalsavo")))
                End If
                If (Not (ds.Tables("paaDORDAVIOCurrencyCalsavoLookUp")) Is Nothing) Then
                    MyBase.Tables.Add(New paaDORDAVIOCurrencyCalsavoLookUpDataTable(ds.Tables("paaDORDAVIOCurrencyCalsavoLookUp")))
                End If
                If (Not (ds.Tables("pDynamicLookUp")) Is Nothing) Then
                    MyBase.Tables.Add(New pDynamicLookUpDataTable(ds.Tables("pDynamicLookUp")))
                End If
                If (Not (ds.Tables("aaDORDAVIOSectorKLSECalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOSectorKLSECalsavoDataTable(ds.Tables("aaDORDAVIOSectorKLSECalsavo")))
                End If
                If (Not (ds.Tables("aaDORDAVIOCurrencyCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOCurrencyCalsavoDataTable(ds.Tables("aaDORDAVIOCurrencyCalsavo")))
                End If
                If (Not (ds.Tables("StockViewDropList")) Is Nothing) Then
                    MyBase.Tables.Add(New StockViewDropListDataTable(ds.Tables("StockViewDropList")))
                End If
                If (Not (ds.Tables("pExecQuery")) Is Nothing) Then
                    MyBase.Tables.Add(New pExecQueryDataTable(ds.Tables("pExecQuery")))
                End If
                If (Not (ds.Tables("aaDORDAVIOExchangeCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOExchangeCalsavoDataTable(ds.Tables("aaDORDAVIOExchangeCalsavo")))
                End If
                If (Not (ds.Tables("aaDORDAVIOSectorInternalCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOSectorInternalCalsavoDataTable(ds.Tables("aaDORDAVIOSectorInternalCalsavo")))
                End If
                If (Not (ds.Tables("API_Currency")) Is Nothing) Then
                    MyBase.Tables.Add(New API_CurrencyDataTable(ds.Tables("API_Currency")))
                End If
                If (Not (ds.Tables("spGetRSPData")) Is Nothing) Then
                    MyBase.Tables.Add(New spGetRSPDataDataTable(ds.Tables("spGetRSPData")))
                End If
                If (Not (ds.Tables("aaDORDAVIOSecurityHolidayCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOSecurityHolidayCalsavoDataTable(ds.Tables("aaDORDAVIOSecurityHolidayCalsavo")))
                End If
                If (Not (ds.Tables("aaDORDAVIOCompanyCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOCompanyCalsavoDataTable(ds.Tables("aaDORDAVIOCompanyCalsavo")))
                End If
                ' Settings come from the scratch set before merging, just as in the deserializing
                ' constructor.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Rows travel with this merge, since ds holds both schema and data; extra tables
                ' of ds come across as plain DataTables.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' No embedded schema: the XML is read against the layout this set already has,
                ' then InitVars runs as in the other branch.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            ' The schema is written to memory and parsed back so callers receive an XmlSchema
            ' object rather than text.
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            ' Nothing as encoding makes XmlTextWriter write UTF-8.
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' Writing leaves the position at the end; without rewinding, XmlSchema.Read would
            ' start at the end and find no schema.
            stream.Position = 0
            ' Nothing as the validation handler means schema errors throw XmlSchemaException
            ' instead of going to a callback.
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars()
            ' Parameterless overload used by Clone, ReadXmlSerializable and the XML-format branch
            ' of the deserializing constructor; it forwards True, while the binary-format branch
            ' calls InitVars(False) directly.
            Me.InitVars(true)
        End Sub
        
    End Class
    
End Namespace
