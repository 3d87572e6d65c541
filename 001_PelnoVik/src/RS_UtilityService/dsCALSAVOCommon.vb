' Defines a strongly typed ADO.NET DataSet with nineteen named tables, each exposed through a
' read-only property that returns a private field. An instance is built in one of three ways: the
' public constructor, the serialization constructor that restores schema and rows from a
' SerializationInfo, or ReadXmlSerializable when the set is read from XML. Clone makes a copy of
' an existing instance. Both restore paths follow one sequence: load the stored schema into a
' scratch DataSet, wrap each known table by name in its typed class, copy the set-level settings,
' merge the rest, and then call InitVars. SchemaChanged handlers on Tables and Relations are
' attached only after each build finishes. The chosen SchemaSerializationMode is kept in a private
' field, and Clone copies it across explicitly.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data

Namespace RS_UtilityService
    
    <System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("dsCALSAVOCommon"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Partial Public Class dsCALSAVOCommon
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' There is one private field per typed table, nineteen in all, and each is returned
        ''' unchanged by the property of the same name below. That property makes no null check, so
        ''' a caller gets whatever reference was last stored here.
        ''' </summary>
        Private tableaaDORDAVIOCityCalsavo As aaDORDAVIOCityCalsavoDataTable
        
        Private tableaaDORDAVIOCommonHolidayCalsavo As aaDORDAVIOCommonHolidayCalsavoDataTable
        
        Private tableaaDORDAVIOCountryCalsavo As aaDORDAVIOCountryCalsavoDataTable
        
        Private tableaaDORDAVIODataTypeCalsavo As aaDORDAVIODataTypeCalsavoDataTable
        
        Private tableaaDORDAVIOHolidayCalsavo As aaDORDAVIOHolidayCalsavoDataTable
        
        Private tableaaDORDAVIOLanguageCalsavo As aaDORDAVIOLanguageCalsavoDataTable
        
        Private tableaaDORDAVIOStateCalsavo As aaDORDAVIOStateCalsavoDataTable
        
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
        ''' Starts as IncludeSchema, so a new instance serializes its schema with its data unless a
        ''' caller changes the mode. Every new instance starts again at this value, which is why
        ''' Clone copies it explicitly.
        ''' </summary>
        Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' InitClass runs between BeginInit and EndInit, the ISupportInitialize bracket that
            ' DataSet uses to defer some schema work until EndInit.
            Me.BeginInit
            Me.InitClass
            ' One delegate serves both the Tables and Relations collections, so an add or remove
            ' in either one reaches SchemaChanged. It is attached only after InitClass, so tables
            ' added while building the set raise no call.
            Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Passing false asks the base constructor not to build the schema from info itself.
            ' For XML payloads, this constructor does that work below.
            MyBase.New(info, context, false)
            ' For a binary-format payload the base constructor has already restored the set, so
            ' only InitVars(false) and the handlers are needed. The early Return skips the schema
            ' and data reads that follow.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' The schema is stored as one XML string under the key XmlSchema. GetValue throws if
            ' that key is absent, so every XML-mode payload must carry it.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' IncludeSchema means the stored schema decides the shape of the set. It is parsed
            ' into a scratch DataSet, and each table it names is wrapped in the matching typed
            ' class before being added here.
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
                ' ReadXmlSchema takes only the definitions from the string, so the scratch set
                ' holds no rows. Rows reach this instance later, through GetSerializationData.
                ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
                ' The collection indexer returns Nothing for a name the stored schema lacks, and
                ' that table is then simply not added. For example, a payload with only the City
                ' and Company tables yields just those two here, and every other check is skipped.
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
                ' The order of these checks fixes the order in which tables enter the collection.
                ' City takes index 0 when present, and Company always comes last.
                If (Not (ds.Tables("aaDORDAVIOCompanyCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOCompanyCalsavoDataTable(ds.Tables("aaDORDAVIOCompanyCalsavo")))
                End If
                ' The set-level settings are taken from the scratch copy, so the rebuilt instance
                ' is named and namespaced as the serialized one was and compares strings the same
                ' way.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                ' EnforceConstraints is copied before Merge, so the merge runs under the same
                ' constraint setting the sender had.
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge runs with preserveChanges false and MissingSchemaAction.Add, so it brings
                ' over anything the name checks did not claim. For example, a table in the stored
                ' schema with no typed wrapper above still arrives, as a plain DataTable.
                Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
                ' InitVars runs only after every table and the merge are in place, so it sees the
                ' final collection.
                Me.InitVars
            Else
                ' Under ExcludeSchema the stored schema string is read straight into this
                ' instance, rather than being rebuilt table by table through a scratch copy.
                Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            End If
            ' Rows are loaded only now, once either branch has settled the schema.
            ' GetSerializationData reads them from info into the tables that now exist.
            Me.GetSerializationData(info, context)
            ' As in the public constructor, the handler is attached last, so the table additions
            ' and the merge above never reach SchemaChanged.
            Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Every table property below has this same shape. Browsable(false) hides it from the
        ''' property grid, while DesignerSerializationVisibility.Content tells designer
        ''' serialization to persist the table's contents rather than the reference itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOCityCalsavo() As aaDORDAVIOCityCalsavoDataTable
            Get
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
                Return Me.tableaaDORDAVIOCompanyCalsavo
            End Get
        End Property
        
        ''' <summary>
        ''' Overridden so the mode is kept in this class's own field. Browsable(true) and Visible
        ''' expose it to the designer, unlike the table properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
            Get
                Return Me._schemaSerializationMode
            End Get
            Set
                ' The value is stored without validation. Clone carries it over to the copy, and
                ' the base DataSet consults the mode when it serializes.
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property only to mark it Hidden for designer serialization. It returns
        ''' the very same collection, so code going through either property sees identical tables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        ''' <summary>
        ''' Same pattern as Tables: the base collection is returned as is, and only the designer
        ''' attribute differs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' Reached from the base DataSet, not from this class. It rebuilds the typed schema with
        ''' the same BeginInit, InitClass and EndInit bracket as the public constructor, but
        ''' attaches no SchemaChanged handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance of this same type, which is why the
        ''' CType to dsCALSAVOCommon holds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataSet
            Dim cln As dsCALSAVOCommon = CType(MyBase.Clone,dsCALSAVOCommon)
            ' InitVars is called on the copy after the base has copied the schema into it, so it
            ' works against the copy's own tables rather than this instance's.
            cln.InitVars
            ' Without this line, a copy of an ExcludeSchema set would fall back to IncludeSchema,
            ' the field's starting value in every new instance.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning false tells design-time serialization not to persist the Tables collection,
        ''' because the typed properties above carry the tables instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Relations likewise are not persisted through this hook.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
            ' This runs on the IXmlSerializable read path. The schema mode found in the reader
            ' decides which branch runs.
            If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset empties the set first. Without it, adding a table whose name is already
                ' present would throw a DuplicateNameException.
                Me.Reset
                Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
                ' The whole XML, schema and rows together, is read into a scratch DataSet so the
                ' typed tables below can be built from what it holds.
                ds.ReadXml(reader)
                ' This uses the same name-by-name wrapping as the serialization constructor. A
                ' table absent from the XML is skipped, and the order of the checks fixes the
                ' order of the collection.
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
                ' From here the sequence matches the serialization constructor: copy the settings,
                ' including EnforceConstraints, then Merge, then InitVars.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge is the step that brings the scratch set's rows into this instance, along
                ' with any table or column the typed wrappers above did not cover.
                Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' Without IncludeSchema, the XML is read straight into this instance's existing
                ' tables. No Reset is done on this path.
                Me.ReadXml(reader)
                ' InitVars follows the read here as well, so both branches end with the same call.
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
            ' The schema is written to an in-memory buffer and then parsed back as an XmlSchema
            ' object to answer the IXmlSerializable schema request.
            Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8 and omit the
            ' encoding attribute from the declaration.
            Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
            ' Rewinds the buffer so XmlSchema.Read parses from the first byte written. Left at the
            ' end, the reader would start past all the data.
            stream.Position = 0
            ' With Nothing as the validation handler, a malformed schema raises an
            ' XmlSchemaException rather than being reported through a callback.
            Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars()
            ' The parameterless form always forwards true. The binary branch of the serialization
            ' constructor is the only caller in this class that passes false directly.
            Me.InitVars(true)
        End Sub
        
    End Class
    
End Namespace
