' Defines a typed DataSet holding twenty-three named tables and one relation, and controls how it
' is built, read from XML and described as an XML schema. InitClass builds the empty schema:
' dataset settings, one typed table per name, then the relation between two of them.
' ReadXmlSerializable rebuilds the instance from XML. After that, and after a removal reported to
' SchemaChanged, InitVars points each typed table field and the relation field back at whatever
' Tables and Relations now hold under the same names. GetSchemaSerializable and the shared
' GetTypedDataSetSchema give the schema to XML serialization; the latter registers it in a schema
' set unless a matching copy is already there. Every table name appears as the same string in
' ReadXmlSerializable, InitVars, InitClass and the table class constructor, so renaming one means
' changing all four.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.IO
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsCALSAVOSystem
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Rebuilds the dataset from XML passed in by XML serialization.
    ''' DetermineSchemaSerializationMode inspects the incoming XML and picks the path. With an
    ''' inline schema, the incoming schema replaces the current one. Otherwise the data is read into
    ''' the tables InitClass built. Both paths end in InitVars so the typed fields match the tables
    ''' that exist afterwards.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties Tables and Relations first. Without it, adding a typed table whose
            ' name is already present would fail with a duplicate name error.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The XML goes into a scratch plain DataSet first, so its tables can be picked out by
            ' name before any of them enters this instance.
            ds.ReadXml(reader)
            ' Each check looks up one name, and a name absent from the XML is skipped. That table
            ' is then absent here and InitVars sets its field to Nothing. Example: XML with only
            ' LorvoVexChargesCode and sp_DynamicSQL gives two typed tables, and the other
            ' twenty-one fields are Nothing.
            If (Not (ds.Tables("LorvoVexChargesChart")) Is Nothing) Then
                ' The plain table is passed to the typed class's constructor, and the typed result
                ' is what gets added. The scratch table stays in ds, and Merge later copies from
                ' it.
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
            If (Not (ds.Tables("sp_LorvoVexRollPendingList")) Is Nothing) Then
                MyBase.Tables.Add(New sp_LorvoVexRollPendingListDataTable(ds.Tables("sp_LorvoVexRollPendingList")))
            End If
            ' The dataset-level settings now come from the incoming XML, not from InitClass. A
            ' read instance can therefore differ from a new one in name, namespace, locale or case
            ' sensitivity.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' This is copied before Merge, so the merge runs under the incoming constraint
            ' setting.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge copies rows from ds into the tables matched by name, and preserveChanges False
            ' lets incoming values replace existing ones. MissingSchemaAction.Add adds any table,
            ' column or relation not yet present. A table outside the twenty-three names therefore
            ' still arrives, as a plain DataTable.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' This runs after Merge because Merge may be what adds the relation that InitVars
            ' looks up by name.
            Me.InitVars
        Else
            ' Without an inline schema there is no Reset, so the tables and relation from
            ' InitClass stay and the XML is read into them.
            Me.ReadXml(reader)
            ' InitVars runs here too, because reading can still change the table collection.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the schema that XML serialization publishes for this instance. The current schema
    ''' is written to memory and parsed back, so after the inline-schema path of ReadXmlSerializable
    ''' it is the incoming schema, not the one InitClass builds.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' A Nothing encoding makes XmlTextWriter write UTF-8 and leave out the encoding attribute.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds to the start. Otherwise the reader would begin at the end of what was just
        ' written and find no schema.
        stream.Position = 0
        ' With a Nothing validation handler, a schema error is thrown as an exception instead of
        ' being reported to a handler.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand for a full refresh that also refreshes each table's own fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
    ''' <summary>
    ''' Points every typed field at the table of the same name in Tables, and the relation field at
    ''' the relation of its name. With initTable True each table found also gets its own InitVars
    ''' call; with False only the dataset-level fields are reassigned.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' A missing name makes the lookup return Nothing, and CType passes Nothing through, so the
        ' field becomes Nothing. A table present under that name but not of the typed class makes
        ' CType throw InvalidCastException.
        Me.tableLorvoVexChargesChart = CType(MyBase.Tables("LorvoVexChargesChart"),LorvoVexChargesChartDataTable)
        ' The Nothing check below means a missing table is skipped rather than causing a null
        ' reference.
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexChargesChart) Is Nothing) Then
                Me.tableLorvoVexChargesChart.InitVars
            End If
        End If
        Me.tableLorvoVexChargesCode = CType(MyBase.Tables("LorvoVexChargesCode"),LorvoVexChargesCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexChargesCode) Is Nothing) Then
                Me.tableLorvoVexChargesCode.InitVars
            End If
        End If
        Me.tableaaDORDAVIOTranMethodCalsavo = CType(MyBase.Tables("aaDORDAVIOTranMethodCalsavo"),aaDORDAVIOTranMethodCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOTranMethodCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOTranMethodCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOTransactionCalsavo = CType(MyBase.Tables("aaDORDAVIOTransactionCalsavo"),aaDORDAVIOTransactionCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOTransactionCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOTransactionCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOInvestmentTypeCalsavo = CType(MyBase.Tables("aaDORDAVIOInvestmentTypeCalsavo"),aaDORDAVIOInvestmentTypeCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOInvestmentTypeCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOInvestmentTypeCalsavo.InitVars
            End If
        End If
        Me.tablepaaDORDAVIOTransactionCalsavoList = CType(MyBase.Tables("paaDORDAVIOTransactionCalsavoList"),paaDORDAVIOTransactionCalsavoListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaDORDAVIOTransactionCalsavoList) Is Nothing) Then
                Me.tablepaaDORDAVIOTransactionCalsavoList.InitVars
            End If
        End If
        Me.tablepaaDORDAVIOProductTypeCalsavoLookUp = CType(MyBase.Tables("paaDORDAVIOProductTypeCalsavoLookUp"),paaDORDAVIOProductTypeCalsavoLookUpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaDORDAVIOProductTypeCalsavoLookUp) Is Nothing) Then
                Me.tablepaaDORDAVIOProductTypeCalsavoLookUp.InitVars
            End If
        End If
        Me.tablepaaDORDAVIOTransactionCalsavoCorpLookUp = CType(MyBase.Tables("paaDORDAVIOTransactionCalsavoCorpLookUp"),paaDORDAVIOTransactionCalsavoCorpLookUpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaDORDAVIOTransactionCalsavoCorpLookUp) Is Nothing) Then
                Me.tablepaaDORDAVIOTransactionCalsavoCorpLookUp.InitVars
            End If
        End If
        Me.tablesp_DynamicSQL = CType(MyBase.Tables("sp_DynamicSQL"),sp_DynamicSQLDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_DynamicSQL) Is Nothing) Then
                Me.tablesp_DynamicSQL.InitVars
            End If
        End If
        Me.tableaaDORDAVIOProductTypeCalsavo = CType(MyBase.Tables("aaDORDAVIOProductTypeCalsavo"),aaDORDAVIOProductTypeCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOProductTypeCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOProductTypeCalsavo.InitVars
            End If
        End If
        Me.tablepBoAAAPHMSettLegSelectByCPCode = CType(MyBase.Tables("pBoAAAPHMSettLegSelectByCPCode"),pBoAAAPHMSettLegSelectByCPCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoAAAPHMSettLegSelectByCPCode) Is Nothing) Then
                Me.tablepBoAAAPHMSettLegSelectByCPCode.InitVars
            End If
        End If
        Me.tableBoAAAPHMSettleLegCalsavo = CType(MyBase.Tables("BoAAAPHMSettleLegCalsavo"),BoAAAPHMSettleLegCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAPHMSettleLegCalsavo) Is Nothing) Then
                Me.tableBoAAAPHMSettleLegCalsavo.InitVars
            End If
        End If
        Me.tableLorvoVexDiminutionPctTrn = CType(MyBase.Tables("LorvoVexDiminutionPctTrn"),LorvoVexDiminutionPctTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexDiminutionPctTrn) Is Nothing) Then
                Me.tableLorvoVexDiminutionPctTrn.InitVars
            End If
        End If
        Me.tableaaDORDAVIONotification = CType(MyBase.Tables("aaDORDAVIONotification"),aaDORDAVIONotificationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIONotification) Is Nothing) Then
                Me.tableaaDORDAVIONotification.InitVars
            End If
        End If
        Me.tableaaDORDAVIONotification_FunctionRolePdf = CType(MyBase.Tables("aaDORDAVIONotification_FunctionRolePdf"),aaDORDAVIONotification_FunctionRolePdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIONotification_FunctionRolePdf) Is Nothing) Then
                Me.tableaaDORDAVIONotification_FunctionRolePdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIONotification_UserList = CType(MyBase.Tables("aaDORDAVIONotification_UserList"),aaDORDAVIONotification_UserListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIONotification_UserList) Is Nothing) Then
                Me.tableaaDORDAVIONotification_UserList.InitVars
            End If
        End If
        Me.tableaaDORDAVIOValuationMethodCalsavo = CType(MyBase.Tables("aaDORDAVIOValuationMethodCalsavo"),aaDORDAVIOValuationMethodCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOValuationMethodCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOValuationMethodCalsavo.InitVars
            End If
        End If
        Me.tablespGetTranValMethod = CType(MyBase.Tables("spGetTranValMethod"),spGetTranValMethodDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetTranValMethod) Is Nothing) Then
                Me.tablespGetTranValMethod.InitVars
            End If
        End If
        Me.tablespGetTranInvType = CType(MyBase.Tables("spGetTranInvType"),spGetTranInvTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetTranInvType) Is Nothing) Then
                Me.tablespGetTranInvType.InitVars
            End If
        End If
        Me.tableLorvoVexRollPendingList = CType(MyBase.Tables("LorvoVexRollPendingList"),LorvoVexRollPendingListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexRollPendingList) Is Nothing) Then
                Me.tableLorvoVexRollPendingList.InitVars
            End If
        End If
        Me.tableLorvoVexRollPendingListView = CType(MyBase.Tables("LorvoVexRollPendingListView"),LorvoVexRollPendingListViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexRollPendingListView) Is Nothing) Then
                Me.tableLorvoVexRollPendingListView.InitVars
            End If
        End If
        Me.tablespSelectRollPendingList = CType(MyBase.Tables("spSelectRollPendingList"),spSelectRollPendingListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespSelectRollPendingList) Is Nothing) Then
                Me.tablespSelectRollPendingList.InitVars
            End If
        End If
        Me.tablesp_LorvoVexRollPendingList = CType(MyBase.Tables("sp_LorvoVexRollPendingList"),sp_LorvoVexRollPendingListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_LorvoVexRollPendingList) Is Nothing) Then
                Me.tablesp_LorvoVexRollPendingList.InitVars
            End If
        End If
        ' This name is the only link to the relation InitClass creates. If the collection has no
        ' relation of that name, as after an XML read without one, the field is Nothing.
        Me.relationFK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo = Me.Relations("FK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo")
    End Sub
    
    ''' <summary>
    ''' Builds the empty schema of a new instance: the dataset settings, then each typed table, then
    ''' the relation. The tables must be in Tables before the relation is added, because
    ''' Relations.Add rejects columns from tables outside this dataset.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsCALSAVOSystem"
        Me.Prefix = ""
        ' This namespace is also what GetTypedDataSetSchema puts on its any element, and the
        ' target namespace under which it looks for existing copies of the schema.
        Me.Namespace = "http://tempuri.org/dsCALSAVOSystem.xsd"
        ' The relation below is created without constraints, so this switch affects only
        ' constraints the tables themselves carry.
        Me.EnforceConstraints = true
        ' With IncludeSchema the schema is written along with the data. A reading instance then
        ' sees an inline schema and takes the rebuild path of ReadXmlSerializable.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The add order fixes each table's position in Tables. Lookups here are by name, so the
        ' order matters only to code that indexes Tables by position.
        Me.tableLorvoVexChargesChart = New LorvoVexChargesChartDataTable()
        MyBase.Tables.Add(Me.tableLorvoVexChargesChart)
        Me.tableLorvoVexChargesCode = New LorvoVexChargesCodeDataTable()
        MyBase.Tables.Add(Me.tableLorvoVexChargesCode)
        Me.tableaaDORDAVIOTranMethodCalsavo = New aaDORDAVIOTranMethodCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOTranMethodCalsavo)
        Me.tableaaDORDAVIOTransactionCalsavo = New aaDORDAVIOTransactionCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOTransactionCalsavo)
        Me.tableaaDORDAVIOInvestmentTypeCalsavo = New aaDORDAVIOInvestmentTypeCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOInvestmentTypeCalsavo)
        Me.tablepaaDORDAVIOTransactionCalsavoList = New paaDORDAVIOTransactionCalsavoListDataTable()
        MyBase.Tables.Add(Me.tablepaaDORDAVIOTransactionCalsavoList)
        Me.tablepaaDORDAVIOProductTypeCalsavoLookUp = New paaDORDAVIOProductTypeCalsavoLookUpDataTable()
        MyBase.Tables.Add(Me.tablepaaDORDAVIOProductTypeCalsavoLookUp)
        Me.tablepaaDORDAVIOTransactionCalsavoCorpLookUp = New paaDORDAVIOTransactionCalsavoCorpLookUpDataTable()
        MyBase.Tables.Add(Me.tablepaaDORDAVIOTransactionCalsavoCorpLookUp)
        Me.tablesp_DynamicSQL = New sp_DynamicSQLDataTable()
        MyBase.Tables.Add(Me.tablesp_DynamicSQL)
        Me.tableaaDORDAVIOProductTypeCalsavo = New aaDORDAVIOProductTypeCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOProductTypeCalsavo)
        Me.tablepBoAAAPHMSettLegSelectByCPCode = New pBoAAAPHMSettLegSelectByCPCodeDataTable()
        MyBase.Tables.Add(Me.tablepBoAAAPHMSettLegSelectByCPCode)
        Me.tableBoAAAPHMSettleLegCalsavo = New BoAAAPHMSettleLegCalsavoDataTable()
        MyBase.Tables.Add(Me.tableBoAAAPHMSettleLegCalsavo)
        Me.tableLorvoVexDiminutionPctTrn = New LorvoVexDiminutionPctTrnDataTable()
        MyBase.Tables.Add(Me.tableLorvoVexDiminutionPctTrn)
        Me.tableaaDORDAVIONotification = New aaDORDAVIONotificationDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIONotification)
        Me.tableaaDORDAVIONotification_FunctionRolePdf = New aaDORDAVIONotification_FunctionRolePdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIONotification_FunctionRolePdf)
        Me.tableaaDORDAVIONotification_UserList = New aaDORDAVIONotification_UserListDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIONotification_UserList)
        Me.tableaaDORDAVIOValuationMethodCalsavo = New aaDORDAVIOValuationMethodCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOValuationMethodCalsavo)
        Me.tablespGetTranValMethod = New spGetTranValMethodDataTable()
        MyBase.Tables.Add(Me.tablespGetTranValMethod)
        Me.tablespGetTranInvType = New spGetTranInvTypeDataTable()
        MyBase.Tables.Add(Me.tablespGetTranInvType)
        Me.tableLorvoVexRollPendingList = New LorvoVexRollPendingListDataTable()
        MyBase.Tables.Add(Me.tableLorvoVexRollPendingList)
        Me.tableLorvoVexRollPendingListView = New LorvoVexRollPendingListViewDataTable()
        MyBase.Tables.Add(Me.tableLorvoVexRollPendingListView)
        Me.tablespSelectRollPendingList = New spSelectRollPendingListDataTable()
        MyBase.Tables.Add(Me.tablespSelectRollPendingList)
        Me.tablesp_LorvoVexRollPendingList = New sp_LorvoVexRollPendingListDataTable()
        MyBase.Tables.Add(Me.tablesp_LorvoVexRollPendingList)
        ' The parent is pBoAAAPHMSettLegSelectByCPCode.qTrnCode and the child is
        ' BoAAAPHMSettleLegCalsavo.qTrnCode, whatever the relation's name says. createConstraints
        ' False adds no unique or foreign key constraint. Parent codes may repeat, and child rows
        ' may reference codes with no parent row. The relation serves navigation only.
        Me.relationFK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo = New Global.System.Data.DataRelation("FK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo", New Global.System.Data.DataColumn() {Me.tablepBoAAAPHMSettLegSelectByCPCode.qTrnCodeColumn}, New Global.System.Data.DataColumn() {Me.tableBoAAAPHMSettleLegCalsavo.qTrnCodeColumn}, False)
        ' The relation is added last because both of its columns belong to tables added above.
        Me.Relations.Add(Me.relationFK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeLorvoVexChargesChart() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeLorvoVexChargesCode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOTranMethodCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOTransactionCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOInvestmentTypeCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepaaDORDAVIOTransactionCalsavoList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepaaDORDAVIOProductTypeCalsavoLookUp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepaaDORDAVIOTransactionCalsavoCorpLookUp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_DynamicSQL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOProductTypeCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepBoAAAPHMSettLegSelectByCPCode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBoAAAPHMSettleLegCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeLorvoVexDiminutionPctTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIONotification() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIONotification_FunctionRolePdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIONotification_UserList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOValuationMethodCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializespGetTranValMethod() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializespGetTranInvType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeLorvoVexRollPendingList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeLorvoVexRollPendingListView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializespSelectRollPendingList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_LorvoVexRollPendingList() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reacts only to Remove. A field would otherwise keep pointing at a table or relation no
    ''' longer in the dataset, while an Add or Refresh leaves existing fields valid. The full
    ''' InitVars is used, so table-level fields are refreshed too.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Describes the dataset to XML serialization as a sequence with a single any element in the
    ''' dataset's namespace. It also makes sure the full dataset schema is in xs. A new instance is
    ''' built only to obtain that namespace and schema, so the schema is always the one InitClass
    ''' produces.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The any element admits content from the dataset namespace, whose full definition is the
        ' schema added to xs below.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When xs already has schemas for this namespace, each one is compared byte for byte with
        ' this one. A copy that matches ends the method without a second Add.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The dataset schema is written once to s1, and each candidate is written to s2
                ' and compared against it.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is truncated before each write, so it holds only the current candidate.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different lengths are skipped without reading any bytes. Example:
                    ' 1200 bytes against 1180 moves straight to the next candidate.
                    If (s1.Length = s2.Length) Then
                        ' Both streams were just written and sit at their ends, so they are
                        ' rewound before comparing.
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' AndAlso checks the position first, so ReadByte is not called once s1 is
                        ' exhausted. Each pass reads one byte from each stream. Example: a
                        ' mismatch at byte index 500 of 1200 stops the loop with s1.Position at
                        ' 501.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 ends the search. With the position at 501 of 1200
                        ' from the example above, the next candidate is tried instead.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs has no schema for this namespace or when no candidate ended the search
        ' above.
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexChargesChartDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexChargesChartRow)
        
        ''' <summary>
        ''' Creates the typed table empty, with its name and columns set, ready to be added to a
        ''' dataset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' This name must match the string dsCALSAVOSystem uses in ReadXmlSerializable, InitVars
            ' and InitClass. Otherwise the lookup returns Nothing and the typed field stays unset.
            Me.TableName = "LorvoVexChargesChart"
            ' BeginInit and EndInit bracket the column setup so the table treats it as one
            ' initialization and completes any deferred work in EndInit.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
End Namespace
