' Builds a typed DataSet that holds twenty-three typed tables and one relation field under fixed
' member names, and rebuilds them when an instance is deserialized. Normal construction runs
' BeginInit, InitClass and EndInit. The serialization constructor either takes a short binary
' path, or reads the XML schema from the stream, adds a typed wrapper for each table name it
' finds, merges the rest of the schema and then loads the row data. Each typed table is reached
' through a read-only property backed by a private field, and Clone and deserialization both run
' InitVars on the new instance. One SchemaChanged handler is attached to the Tables and Relations
' collections only after the initial schema is in place.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Diagnostics
Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.Serialization
Imports System.IO

Namespace RS_CALSAVOTran
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("dsCALSAVOSystem"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
     System.ComponentModel.ToolboxItem(true), _
     System.SerializableAttribute()>  _
    Partial Public Class dsCALSAVOSystem
        Inherits DataSet
        
        ''' <summary>
        ''' Each private table field holds the typed table that its matching read-only property
        ''' returns. The properties never create or replace the table, so a property reads as
        ''' Nothing until its field has been assigned.
        ''' </summary>
        Private tableLorvoVexChargesChart As LorvoVexChargesChartDataTable
        
        Private tableLorvoVexChargesCode As LorvoVexChargesCodeDataTable
        
        Private tableaaDORDAVIOTranMethodCalsavo As aaDORDAVIOTranMethodCalsavoDataTable
        
        Private tableaaDORDAVIOTransactionCalsavo As aaDORDAVIOTransactionCalsavoDataTable
        
        Private tableaaDORDAVIOInvestmentTypeCalsavo As aaDORDAVIOInvestmentTypeCalsavoDataTable
        
        Private tablepaaDORDAVIOTransactionCalsavoList As paaDORDAVIOTransactionCalsavoListDataTable
        
        Private tablepaaDORDAVIOProductTypeCalsavoLookUp As paaDORDAVIOProductTypeCalsavoLookUpDataTable
        
        Private tablepaaDORDAVIOTransactionCalsavoCorpLookUp As paaDORDAVIOTransactionCalsavoCorpLookUpDataTable
        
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
        ''' This is the set's only DataRelation field, named for BoAAAPHMSettleLegCalsavo and
        ''' aaDORDAVIOTransactionCalsavo. Unlike the tables, no public property exposes it.
        ''' </summary>
        Private relationFK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo As DataRelation
        
        ''' <summary>
        ''' Starts at IncludeSchema, so the serialized form carries the full XML schema unless a
        ''' caller sets ExcludeSchema. Clone copies the field explicitly because every new instance
        ''' starts back at this default.
        ''' </summary>
        Private _schemaSerializationMode As SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' BeginInit and EndInit bracket InitClass so the DataSet treats all the table and
            ' relation setup done there as a single initialization.
            Me.BeginInit
            Me.InitClass
            ' The handler is attached only after InitClass has run, so whatever InitClass adds to
            ' Tables or Relations does not raise SchemaChanged. Only later changes to either
            ' collection reach it.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            ' The same delegate is added to both collections, so SchemaChanged receives table and
            ' relation changes alike, with the changed collection as the event sender.
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' Passing False as the third base argument tells the base constructor not to build the
            ' schema from info itself. This constructor does that work below.
            MyBase.New(info, context, false)
            ' IsBinarySerialized checks whether the payload used the binary remoting format. If it
            ' did, the method returns right after InitVars(False) and the handler hookup, skipping
            ' the XML schema read, the Merge and GetSerializationData below.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                ' Me.Tables and Me.Relations return the same collections as MyBase.Tables and
                ' MyBase.Relations, so both constructor paths hook identical objects.
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' The schema arrives as an XML string under the key XmlSchema. GetValue throws when
            ' the key is absent, so a payload without it fails here, before any table exists.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' DetermineSchemaSerializationMode reads the mode recorded in the payload.
            ' IncludeSchema leads to the table-by-table rebuild from a scratch set; any other mode
            ' reads the string straight into this instance in the Else branch.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' The schema is first loaded into a scratch DataSet so that each table can be
                ' found by name and wrapped in its typed class before it is added to this set.
                Dim ds As DataSet = New DataSet()
                ' The XmlTextReader over a StringReader parses the schema text in memory. A
                ' malformed string throws here, before anything has been added to Tables.
                ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
                ' Each lookup uses the exact table name. A name missing from the stream is simply
                ' skipped, so that typed table is never added, and a table in the schema under any
                ' other name is not wrapped here at all.
                If (Not (ds.Tables("LorvoVexChargesChart")) Is Nothing) Then
                    ' The typed table class is constructed from the untyped table that the scratch
                    ' set parsed, and the result is added through MyBase.Tables.
                    MyBase.Tables.Add(New LorvoVexChargesChartDataTable(ds.Tables("LorvoVexChargesChart")))
                End If
                If (Not (ds.Tables("LorvoVexChargesCode")) Is Nothing) Then
                    MyBase.Tables.Add(New LorvoVexChargesCodeDataTable(ds.Tables("LorvoVexChargesCode")))
                End If
                If (Not (ds.Tables("aaDORDAVIOTranMethodCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOTranMethodCalsavoDataTable(ds.Tables("aaDORDAVIOTranMethodCalsavo")))
                End If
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
                ' This is the last of twenty-three name checks, one per typed table field, made in
                ' the same order in which the fields are declared.
                If (Not (ds.Tables("sp_LorvoVexRollPendingList")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_LorvoVexRollPendingListDataTable(ds.Tables("sp_LorvoVexRollPendingList")))
                End If
                ' These set-level settings are copied from the scratch set before Merge runs, so
                ' this instance carries the name, prefix, namespace, locale, case sensitivity and
                ' constraint setting that the serialized schema declared.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge with MissingSchemaAction.Add brings across any schema items from the
                ' scratch set that the typed tables above did not already supply. The False
                ' preserveChanges argument has no effect on rows here, because the scratch set was
                ' filled only by ReadXmlSchema and holds none.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' InitVars is called only once every wrapped table and the merged schema are in
                ' place in this instance.
                Me.InitVars
            Else
                ' In this branch the schema string is read directly into this instance. There is
                ' no per-table lookup, no scratch set and no Merge.
                Me.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            End If
            ' Row data is loaded only after a schema exists, because GetSerializationData fills
            ' tables that are already defined in this set. Both the IncludeSchema branch and the
            ' Else branch reach this call; the binary path does not.
            Me.GetSerializationData(info, context)
            ' Handlers are attached last on this path as well, so none of the tables added during
            ' deserialization raise SchemaChanged.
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
                ' Returns the same field instance on every call. Browsable(False) hides it from
                ' property grids, while Content visibility tells designer serialization to write
                ' the table's contents rather than the reference.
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
                Return Me.tableaaDORDAVIOTranMethodCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOTransactionCalsavo() As aaDORDAVIOTransactionCalsavoDataTable
            Get
                ' This table's name is also one of the two names in the relation field, alongside
                ' BoAAAPHMSettleLegCalsavo.
                Return Me.tableaaDORDAVIOTransactionCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOInvestmentTypeCalsavo() As aaDORDAVIOInvestmentTypeCalsavoDataTable
            Get
                Return Me.tableaaDORDAVIOInvestmentTypeCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property paaDORDAVIOTransactionCalsavoList() As paaDORDAVIOTransactionCalsavoListDataTable
            Get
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
                Return Me.tablepBoAAAPHMSettLegSelectByCPCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoAAAPHMSettleLegCalsavo() As BoAAAPHMSettleLegCalsavoDataTable
            Get
                ' This is the other table named in the relation field, together with
                ' aaDORDAVIOTransactionCalsavo.
                Return Me.tableBoAAAPHMSettleLegCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexDiminutionPctTrn() As LorvoVexDiminutionPctTrnDataTable
            Get
                Return Me.tableLorvoVexDiminutionPctTrn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIONotification() As aaDORDAVIONotificationDataTable
            Get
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
                ' This is the last typed table property, and its table is also the last name
                ' checked by the deserialization constructor.
                Return Me.tablesp_LorvoVexRollPendingList
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As SchemaSerializationMode
            Get
                ' The override keeps the value in this class's own field. Unlike the table
                ' properties, BrowsableAttribute(True) and Visible visibility let a designer show
                ' and persist it.
                Return Me._schemaSerializationMode
            End Get
            Set
                ' Any SchemaSerializationMode value is stored as given, and Clone later copies
                ' whatever is stored here.
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As DataTableCollection
            Get
                ' This property shadows the base property only to mark it Hidden for designer
                ' serialization. It returns the very same collection object as MyBase.Tables.
                Return MyBase.Tables
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As DataRelationCollection
            Get
                ' Relations follows the same pattern: it is hidden from the designer but returns
                ' the same collection object as the base.
                Return MyBase.Relations
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            ' This override repeats the public constructor's BeginInit, InitClass and EndInit
            ' sequence but attaches no SchemaChanged handlers.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataSet
            ' MyBase.Clone copies the schema into a new instance of this same type, which is why
            ' the cast to dsCALSAVOSystem holds. InitVars is then run on cln, not on Me, so
            ' whatever it sets applies to the copy and leaves this instance unchanged.
            Dim cln As dsCALSAVOSystem = CType(MyBase.Clone,dsCALSAVOSystem)
            cln.InitVars
            ' The mode is copied explicitly because the new instance's field starts at
            ' IncludeSchema, so a clone of an ExcludeSchema set would otherwise lose that setting.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' Returning False stops a designer's code serializer from writing the Tables
            ' collection, matching the Hidden attribute on the shadowing property. The typed table
            ' properties carry the Content visibility instead.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            ' Likewise, the designer never serializes the Relations collection; False here matches
            ' the Hidden attribute on the shadowing Relations property.
            Return false
        End Function
        
    End Class
    
End Namespace
