' Holds a strongly typed DataSet of 22 named tables and two relations, and controls how it is read
' from and described in XML. InitClass builds the tables and relations for a fresh instance, and
' ReadXmlSerializable rebuilds them from incoming XML. The typed table and relation fields
' duplicate what sits in the base Tables and Relations collections, matched by exact name, so
' InitVars must re-sync them after any load or table removal, or the fields keep pointing at stale
' objects. GetTypedDataSetSchema supplies the XML schema and skips adding a byte-identical copy to
' the caller's schema set.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVORateRef
        Inherits DataSet
        
        ''' <summary>
        ''' Reads the whole DataSet from XML. When the stream carries an inline schema, the existing
        ''' tables are discarded and rebuilt from that schema, each known table name getting its
        ''' typed class; otherwise the data is read straight into the tables already present.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            ' This branch is taken when the incoming XML was written with IncludeSchema, which
            ' InitClass sets as this class's default, so a round trip of this type lands here.
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset drops the current tables and relations first, so the typed tables added
                ' below cannot clash by name with ones InitClass already created.
                Me.Reset
                ' The scratch DataSet reads schema and rows together; its tables are plain
                ' DataTables, which the typed classes below are built from.
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXml(reader)
                ' Each name is checked on its own: a table missing from the XML is skipped rather
                ' than failing, and its typed field will end up Nothing after InitVars. The names
                ' must match the strings InitVars looks up, or the table is treated as missing.
                If (Not (ds.Tables("LorvoVexIndexCalsavo")) Is Nothing) Then
                    ' Tables are added in the same order InitClass uses, so table indexes in the
                    ' Tables collection match those of a freshly built instance when every table
                    ' is present.
                    MyBase.Tables.Add(New LorvoVexIndexCalsavoDataTable(ds.Tables("LorvoVexIndexCalsavo")))
                End If
                If (Not (ds.Tables("LorvoVexInterestRateCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New LorvoVexInterestRateCalsavoDataTable(ds.Tables("LorvoVexInterestRateCalsavo")))
                End If
                If (Not (ds.Tables("paaDORDAVIOFloatIndexRateCALSAVOSelect")) Is Nothing) Then
                    MyBase.Tables.Add(New paaDORDAVIOFloatIndexRateCALSAVOSelectDataTable(ds.Tables("paaDORDAVIOFloatIndexRateCALSAVOSelect")))
                End If
                If (Not (ds.Tables("pLorvoVexIndexTrnCalcIndexReturn")) Is Nothing) Then
                    MyBase.Tables.Add(New pLorvoVexIndexTrnCalcIndexReturnDataTable(ds.Tables("pLorvoVexIndexTrnCalcIndexReturn")))
                End If
                If (Not (ds.Tables("LorvoVexSpecialIndexCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New LorvoVexSpecialIndexCalsavoDataTable(ds.Tables("LorvoVexSpecialIndexCalsavo")))
                End If
                If (Not (ds.Tables("aaDORDAVIOIndexTypeCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOIndexTypeCalsavoDataTable(ds.Tables("aaDORDAVIOIndexTypeCalsavo")))
                End If
                If (Not (ds.Tables("LorvoVexIndexTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New LorvoVexIndexTrnDataTable(ds.Tables("LorvoVexIndexTrn")))
                End If
                If (Not (ds.Tables("LorvoVexSpIndexIntRateTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New LorvoVexSpIndexIntRateTrnDataTable(ds.Tables("LorvoVexSpIndexIntRateTrn")))
                End If
                If (Not (ds.Tables("aaDORDAVIOPriceCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOPriceCalsavoDataTable(ds.Tables("aaDORDAVIOPriceCalsavo")))
                End If
                If (Not (ds.Tables("sp_ChangeStockCode")) Is Nothing) Then
                    MyBase.Tables.Add(New sp_ChangeStockCodeDataTable(ds.Tables("sp_ChangeStockCode")))
                End If
                If (Not (ds.Tables("aaDORDAVIOCurrencyPairCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOCurrencyPairCalsavoDataTable(ds.Tables("aaDORDAVIOCurrencyPairCalsavo")))
                End If
                If (Not (ds.Tables("aaDORDAVIOBenchmarkCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOBenchmarkCalsavoDataTable(ds.Tables("aaDORDAVIOBenchmarkCalsavo")))
                End If
                If (Not (ds.Tables("aaDORDAVIORateBenchmarkCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIORateBenchmarkCalsavoDataTable(ds.Tables("aaDORDAVIORateBenchmarkCalsavo")))
                End If
                If (Not (ds.Tables("aaBNDInflationIndex")) Is Nothing) Then
                    MyBase.Tables.Add(New aaBNDInflationIndexDataTable(ds.Tables("aaBNDInflationIndex")))
                End If
                If (Not (ds.Tables("spGenIndexByIndexBasketDef")) Is Nothing) Then
                    MyBase.Tables.Add(New spGenIndexByIndexBasketDefDataTable(ds.Tables("spGenIndexByIndexBasketDef")))
                End If
                If (Not (ds.Tables("pLorvoVexIndexTrnGetLastUploadDate")) Is Nothing) Then
                    MyBase.Tables.Add(New pLorvoVexIndexTrnGetLastUploadDateDataTable(ds.Tables("pLorvoVexIndexTrnGetLastUploadDate")))
                End If
                If (Not (ds.Tables("spGetPivotBenchmarkData")) Is Nothing) Then
                    MyBase.Tables.Add(New spGetPivotBenchmarkDataDataTable(ds.Tables("spGetPivotBenchmarkData")))
                End If
                If (Not (ds.Tables("aaDORDAVIOCurrencyRateCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New aaDORDAVIOCurrencyRateCalsavoDataTable(ds.Tables("aaDORDAVIOCurrencyRateCalsavo")))
                End If
                If (Not (ds.Tables("LorvoVexIndexBasketDefCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New LorvoVexIndexBasketDefCalsavoDataTable(ds.Tables("LorvoVexIndexBasketDefCalsavo")))
                End If
                ' The three temporary tables follow the same rule: present in the XML means a
                ' typed table is added, absent means the field stays Nothing.
                If (Not (ds.Tables("TmpNorrotorXenosCore")) Is Nothing) Then
                    MyBase.Tables.Add(New TmpNorrotorXenosCoreDataTable(ds.Tables("TmpNorrotorXenosCore")))
                End If
                If (Not (ds.Tables("TmpNorrotorXenosFAM")) Is Nothing) Then
                    MyBase.Tables.Add(New TmpNorrotorXenosFAMDataTable(ds.Tables("TmpNorrotorXenosFAM")))
                End If
                If (Not (ds.Tables("TmpNorrotorNcmMovement")) Is Nothing) Then
                    MyBase.Tables.Add(New TmpNorrotorNcmMovementDataTable(ds.Tables("TmpNorrotorNcmMovement")))
                End If
                ' Dataset-level settings are copied from the scratch set so this instance takes
                ' the XML's values rather than the defaults InitClass set.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                ' CaseSensitive and Locale are set before Merge because they govern how string
                ' values are compared when rows are matched during the merge.
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge moves rows into the typed tables with matching names, with preserveChanges
                ' False. MissingSchemaAction.Add means any table or column in the XML with no
                ' typed counterpart is added as a plain object instead of being dropped.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' Reset discarded the tables the fields pointed at, so InitVars re-points every
                ' field at the tables now in the collection.
                Me.InitVars
            Else
                ' Without an inline schema the rows load into the existing typed tables, whose
                ' columns decide what is kept; InitVars then re-syncs the fields in case the read
                ' changed the collection.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Produces this DataSet's schema as an XmlSchema object by writing it as XML text into
        ''' memory and parsing that text back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' Writing leaves the stream positioned at its end; without rewinding, XmlSchema.Read
            ' would start there and find no content.
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Shorthand that also refreshes each table's own cached fields, the form used after loads
        ''' and removals.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' Looks up each table by its exact name in the base collection and casts it to its typed
        ''' class. A missing name gives Nothing, which the inner check then skips; a table present
        ''' under that name but not of the typed class makes CType throw. With initTable False only
        ''' these fields are reset, and each table's InitVars is not called.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' Example: after reading XML that had no LorvoVexIndexCalsavo table, the lookup
            ' returns Nothing, the field becomes Nothing, and the table's InitVars is skipped.
            Me.tableLorvoVexIndexCalsavo = CType(MyBase.Tables("LorvoVexIndexCalsavo"),LorvoVexIndexCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexIndexCalsavo) Is Nothing) Then
                    Me.tableLorvoVexIndexCalsavo.InitVars
                End If
            End If
            Me.tableLorvoVexInterestRateCalsavo = CType(MyBase.Tables("LorvoVexInterestRateCalsavo"),LorvoVexInterestRateCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexInterestRateCalsavo) Is Nothing) Then
                    Me.tableLorvoVexInterestRateCalsavo.InitVars
                End If
            End If
            Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect = CType(MyBase.Tables("paaDORDAVIOFloatIndexRateCALSAVOSelect"),paaDORDAVIOFloatIndexRateCALSAVOSelectDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect) Is Nothing) Then
                    Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect.InitVars
                End If
            End If
            Me.tablepLorvoVexIndexTrnCalcIndexReturn = CType(MyBase.Tables("pLorvoVexIndexTrnCalcIndexReturn"),pLorvoVexIndexTrnCalcIndexReturnDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexIndexTrnCalcIndexReturn) Is Nothing) Then
                    Me.tablepLorvoVexIndexTrnCalcIndexReturn.InitVars
                End If
            End If
            Me.tableLorvoVexSpecialIndexCalsavo = CType(MyBase.Tables("LorvoVexSpecialIndexCalsavo"),LorvoVexSpecialIndexCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexSpecialIndexCalsavo) Is Nothing) Then
                    Me.tableLorvoVexSpecialIndexCalsavo.InitVars
                End If
            End If
            Me.tableaaDORDAVIOIndexTypeCalsavo = CType(MyBase.Tables("aaDORDAVIOIndexTypeCalsavo"),aaDORDAVIOIndexTypeCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOIndexTypeCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOIndexTypeCalsavo.InitVars
                End If
            End If
            Me.tableLorvoVexIndexTrn = CType(MyBase.Tables("LorvoVexIndexTrn"),LorvoVexIndexTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexIndexTrn) Is Nothing) Then
                    Me.tableLorvoVexIndexTrn.InitVars
                End If
            End If
            Me.tableLorvoVexSpIndexIntRateTrn = CType(MyBase.Tables("LorvoVexSpIndexIntRateTrn"),LorvoVexSpIndexIntRateTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexSpIndexIntRateTrn) Is Nothing) Then
                    Me.tableLorvoVexSpIndexIntRateTrn.InitVars
                End If
            End If
            Me.tableaaDORDAVIOPriceCalsavo = CType(MyBase.Tables("aaDORDAVIOPriceCalsavo"),aaDORDAVIOPriceCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOPriceCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOPriceCalsavo.InitVars
                End If
            End If
            Me.tablesp_ChangeStockCode = CType(MyBase.Tables("sp_ChangeStockCode"),sp_ChangeStockCodeDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_ChangeStockCode) Is Nothing) Then
                    Me.tablesp_ChangeStockCode.InitVars
                End If
            End If
            Me.tableaaDORDAVIOCurrencyPairCalsavo = CType(MyBase.Tables("aaDORDAVIOCurrencyPairCalsavo"),aaDORDAVIOCurrencyPairCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOCurrencyPairCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOCurrencyPairCalsavo.InitVars
                End If
            End If
            Me.tableaaDORDAVIOBenchmarkCalsavo = CType(MyBase.Tables("aaDORDAVIOBenchmarkCalsavo"),aaDORDAVIOBenchmarkCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOBenchmarkCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOBenchmarkCalsavo.InitVars
                End If
            End If
            Me.tableaaDORDAVIORateBenchmarkCalsavo = CType(MyBase.Tables("aaDORDAVIORateBenchmarkCalsavo"),aaDORDAVIORateBenchmarkCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIORateBenchmarkCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIORateBenchmarkCalsavo.InitVars
                End If
            End If
            Me.tableaaBNDInflationIndex = CType(MyBase.Tables("aaBNDInflationIndex"),aaBNDInflationIndexDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaBNDInflationIndex) Is Nothing) Then
                    Me.tableaaBNDInflationIndex.InitVars
                End If
            End If
            Me.tablespGenIndexByIndexBasketDef = CType(MyBase.Tables("spGenIndexByIndexBasketDef"),spGenIndexByIndexBasketDefDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespGenIndexByIndexBasketDef) Is Nothing) Then
                    Me.tablespGenIndexByIndexBasketDef.InitVars
                End If
            End If
            Me.tablepLorvoVexIndexTrnGetLastUploadDate = CType(MyBase.Tables("pLorvoVexIndexTrnGetLastUploadDate"),pLorvoVexIndexTrnGetLastUploadDateDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepLorvoVexIndexTrnGetLastUploadDate) Is Nothing) Then
                    Me.tablepLorvoVexIndexTrnGetLastUploadDate.InitVars
                End If
            End If
            Me.tablespGetPivotBenchmarkData = CType(MyBase.Tables("spGetPivotBenchmarkData"),spGetPivotBenchmarkDataDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespGetPivotBenchmarkData) Is Nothing) Then
                    Me.tablespGetPivotBenchmarkData.InitVars
                End If
            End If
            Me.tableaaDORDAVIOCurrencyRateCalsavo = CType(MyBase.Tables("aaDORDAVIOCurrencyRateCalsavo"),aaDORDAVIOCurrencyRateCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableaaDORDAVIOCurrencyRateCalsavo) Is Nothing) Then
                    Me.tableaaDORDAVIOCurrencyRateCalsavo.InitVars
                End If
            End If
            Me.tableLorvoVexIndexBasketDefCalsavo = CType(MyBase.Tables("LorvoVexIndexBasketDefCalsavo"),LorvoVexIndexBasketDefCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexIndexBasketDefCalsavo) Is Nothing) Then
                    Me.tableLorvoVexIndexBasketDefCalsavo.InitVars
                End If
            End If
            Me.tableTmpNorrotorXenosCore = CType(MyBase.Tables("TmpNorrotorXenosCore"),TmpNorrotorXenosCoreDataTable)
            If (initTable = true) Then
                If (Not (Me.tableTmpNorrotorXenosCore) Is Nothing) Then
                    Me.tableTmpNorrotorXenosCore.InitVars
                End If
            End If
            Me.tableTmpNorrotorXenosFAM = CType(MyBase.Tables("TmpNorrotorXenosFAM"),TmpNorrotorXenosFAMDataTable)
            If (initTable = true) Then
                If (Not (Me.tableTmpNorrotorXenosFAM) Is Nothing) Then
                    Me.tableTmpNorrotorXenosFAM.InitVars
                End If
            End If
            Me.tableTmpNorrotorNcmMovement = CType(MyBase.Tables("TmpNorrotorNcmMovement"),TmpNorrotorNcmMovementDataTable)
            If (initTable = true) Then
                If (Not (Me.tableTmpNorrotorNcmMovement) Is Nothing) Then
                    Me.tableTmpNorrotorNcmMovement.InitVars
                End If
            End If
            ' Relations are looked up by name too; the collection returns Nothing for an unknown
            ' name, so after loading XML without these relations both fields are Nothing.
            Me.relationFK_aaDORDAVIOBenchmarkRateCalsavo_aaDORDAVIOBenchmarkCalsavo = Me.Relations("FK_aaDORDAVIOBenchmarkRateCalsavo_aaDORDAVIOBenchmarkCalsavo")
            Me.relationFK_aaDORDAVIOIndexHistory_aaDORDAVIOIndexTypeCalsavo = Me.Relations("FK_aaDORDAVIOIndexHistory_aaDORDAVIOIndexTypeCalsavo")
        End Sub
        
        ''' <summary>
        ''' Builds a fresh instance: sets the dataset's identity and serialization mode, creates all
        ''' 22 typed tables, then the two relations. The relations must come last because they take
        ''' column objects from tables that must already exist.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.DataSetName = "dsCALSAVORateRef"
            Me.Prefix = ""
            ' This namespace becomes the target namespace of the written schema, which
            ' GetTypedDataSetSchema uses to find matching schemas and to set on the xs:any
            ' element.
            Me.Namespace = "http://tempuri.org/dsCALSAVORateRef.xsd"
            Me.EnforceConstraints = true
            ' IncludeSchema makes written XML carry its own schema, which sends
            ' ReadXmlSerializable down its rebuild branch when the XML is read back.
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            ' Each table is stored in its field and also added to the base collection; InitVars
            ' later re-finds it there by TableName, so the two must stay in step.
            Me.tableLorvoVexIndexCalsavo = New LorvoVexIndexCalsavoDataTable()
            MyBase.Tables.Add(Me.tableLorvoVexIndexCalsavo)
            Me.tableLorvoVexInterestRateCalsavo = New LorvoVexInterestRateCalsavoDataTable()
            MyBase.Tables.Add(Me.tableLorvoVexInterestRateCalsavo)
            Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect = New paaDORDAVIOFloatIndexRateCALSAVOSelectDataTable()
            MyBase.Tables.Add(Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect)
            Me.tablepLorvoVexIndexTrnCalcIndexReturn = New pLorvoVexIndexTrnCalcIndexReturnDataTable()
            MyBase.Tables.Add(Me.tablepLorvoVexIndexTrnCalcIndexReturn)
            Me.tableLorvoVexSpecialIndexCalsavo = New LorvoVexSpecialIndexCalsavoDataTable()
            MyBase.Tables.Add(Me.tableLorvoVexSpecialIndexCalsavo)
            Me.tableaaDORDAVIOIndexTypeCalsavo = New aaDORDAVIOIndexTypeCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOIndexTypeCalsavo)
            Me.tableLorvoVexIndexTrn = New LorvoVexIndexTrnDataTable()
            MyBase.Tables.Add(Me.tableLorvoVexIndexTrn)
            Me.tableLorvoVexSpIndexIntRateTrn = New LorvoVexSpIndexIntRateTrnDataTable()
            MyBase.Tables.Add(Me.tableLorvoVexSpIndexIntRateTrn)
            Me.tableaaDORDAVIOPriceCalsavo = New aaDORDAVIOPriceCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOPriceCalsavo)
            Me.tablesp_ChangeStockCode = New sp_ChangeStockCodeDataTable()
            MyBase.Tables.Add(Me.tablesp_ChangeStockCode)
            Me.tableaaDORDAVIOCurrencyPairCalsavo = New aaDORDAVIOCurrencyPairCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOCurrencyPairCalsavo)
            Me.tableaaDORDAVIOBenchmarkCalsavo = New aaDORDAVIOBenchmarkCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOBenchmarkCalsavo)
            Me.tableaaDORDAVIORateBenchmarkCalsavo = New aaDORDAVIORateBenchmarkCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIORateBenchmarkCalsavo)
            Me.tableaaBNDInflationIndex = New aaBNDInflationIndexDataTable()
            MyBase.Tables.Add(Me.tableaaBNDInflationIndex)
            Me.tablespGenIndexByIndexBasketDef = New spGenIndexByIndexBasketDefDataTable()
            MyBase.Tables.Add(Me.tablespGenIndexByIndexBasketDef)
            Me.tablepLorvoVexIndexTrnGetLastUploadDate = New pLorvoVexIndexTrnGetLastUploadDateDataTable()
            MyBase.Tables.Add(Me.tablepLorvoVexIndexTrnGetLastUploadDate)
            Me.tablespGetPivotBenchmarkData = New spGetPivotBenchmarkDataDataTable()
            MyBase.Tables.Add(Me.tablespGetPivotBenchmarkData)
            Me.tableaaDORDAVIOCurrencyRateCalsavo = New aaDORDAVIOCurrencyRateCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOCurrencyRateCalsavo)
            Me.tableLorvoVexIndexBasketDefCalsavo = New LorvoVexIndexBasketDefCalsavoDataTable()
            MyBase.Tables.Add(Me.tableLorvoVexIndexBasketDefCalsavo)
            Me.tableTmpNorrotorXenosCore = New TmpNorrotorXenosCoreDataTable()
            MyBase.Tables.Add(Me.tableTmpNorrotorXenosCore)
            Me.tableTmpNorrotorXenosFAM = New TmpNorrotorXenosFAMDataTable()
            MyBase.Tables.Add(Me.tableTmpNorrotorXenosFAM)
            Me.tableTmpNorrotorNcmMovement = New TmpNorrotorNcmMovementDataTable()
            MyBase.Tables.Add(Me.tableTmpNorrotorNcmMovement)
            ' Parent column is qBenchmarkCode in aaDORDAVIOBenchmarkCalsavo and child column is
            ' qBenchmarkCode in aaDORDAVIORateBenchmarkCalsavo. The False flag adds no unique or
            ' foreign-key constraint, so rate rows may carry codes with no benchmark row, while
            ' child and parent rows can still be navigated through the relation.
            Me.relationFK_aaDORDAVIOBenchmarkRateCalsavo_aaDORDAVIOBenchmarkCalsavo = New System.Data.DataRelation("FK_aaDORDAVIOBenchmarkRateCalsavo_aaDORDAVIOBenchmarkCalsavo", New System.Data.DataColumn() {Me.tableaaDORDAVIOBenchmarkCalsavo.qBenchmarkCodeColumn}, New System.Data.DataColumn() {Me.tableaaDORDAVIORateBenchmarkCalsavo.qBenchmarkCodeColumn}, false)
            Me.Relations.Add(Me.relationFK_aaDORDAVIOBenchmarkRateCalsavo_aaDORDAVIOBenchmarkCalsavo)
            ' Parent is qIndexType in aaDORDAVIOIndexTypeCalsavo; child is qIndexCode in
            ' aaBNDInflationIndex. As above, the False flag creates no constraints, so unmatched
            ' codes on either side are allowed.
            Me.relationFK_aaDORDAVIOIndexHistory_aaDORDAVIOIndexTypeCalsavo = New System.Data.DataRelation("FK_aaDORDAVIOIndexHistory_aaDORDAVIOIndexTypeCalsavo", New System.Data.DataColumn() {Me.tableaaDORDAVIOIndexTypeCalsavo.qIndexTypeColumn}, New System.Data.DataColumn() {Me.tableaaBNDInflationIndex.qIndexCodeColumn}, false)
            Me.Relations.Add(Me.relationFK_aaDORDAVIOIndexHistory_aaDORDAVIOIndexTypeCalsavo)
        End Sub
        
        ''' <summary>
        ''' Each ShouldSerialize method returns False so design-time serialization through
        ''' System.ComponentModel does not persist the table property; the tables are recreated by
        ''' InitClass or read from XML instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeLorvoVexIndexCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeLorvoVexInterestRateCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializepaaDORDAVIOFloatIndexRateCALSAVOSelect() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializepLorvoVexIndexTrnCalcIndexReturn() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeLorvoVexSpecialIndexCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOIndexTypeCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeLorvoVexIndexTrn() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeLorvoVexSpIndexIntRateTrn() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOPriceCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_ChangeStockCode() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOCurrencyPairCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOBenchmarkCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIORateBenchmarkCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaBNDInflationIndex() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializespGenIndexByIndexBasketDef() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializepLorvoVexIndexTrnGetLastUploadDate() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializespGetPivotBenchmarkData() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaDORDAVIOCurrencyRateCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeLorvoVexIndexBasketDefCalsavo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeTmpNorrotorXenosCore() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeTmpNorrotorXenosFAM() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeTmpNorrotorNcmMovement() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Only removals trigger a re-sync, so a field whose table was taken out of the collection
        ''' becomes Nothing instead of pointing at a detached table. Additions are ignored, so a
        ''' table added later by name is not picked up until InitVars runs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Gives XML serialization a complex type holding a single xs:any in this DataSet's
        ''' namespace, and makes sure the set xs holds the DataSet schema. Adding is skipped only
        ''' when a schema with the same target namespace and exactly the same serialized bytes is
        ''' already in the set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' A throwaway instance is built only to read its namespace and produce its schema; its
            ' data is not used.
            Dim ds As dsCALSAVORateRef = New dsCALSAVORateRef()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison runs only when xs already holds at least one schema for this
            ' namespace; otherwise the schema is added at once below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' This schema is serialized once into s1 and compared against each candidate
                    ' in turn.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate, so bytes from a longer earlier
                        ' schema cannot remain after a shorter one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is checked first as a cheap filter; only same-length
                        ' schemas are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test, and the loop stops at the
                            ' first unequal pair or at the end of s1. Example: with two 500-byte
                            ' schemas that differ at byte index 120, s1 ends at position 121, not
                            ' 500, so that candidate is rejected.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the identical
                            ' schema is already present and the method returns without adding a
                            ' copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found. If xs holds a different schema for the
            ' same namespace, this one is added alongside it rather than replacing it.
            xs.Add(dsSchema)
            Return type
        End Function
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexIndexCalsavoDataTable
            Inherits System.Data.TypedTableBase(Of LorvoVexIndexCalsavoRow)
            
            ''' <summary>
            ''' TableName is set before column setup because the DataSet's InitVars finds this table
            ''' only by the exact name "LorvoVexIndexCalsavo". BeginInit and EndInit bracket
            ''' InitClass so the table's setup is handled as one initialization step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexIndexCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' These four events pass the row as a LorvoVexIndexCalsavoRow, so handlers need no cast.
            ''' Changing and Deleting fire before the change, Changed and Deleted after it.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexIndexCalsavoRowChanging As LorvoVexIndexCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexIndexCalsavoRowChanged As LorvoVexIndexCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexIndexCalsavoRowDeleting As LorvoVexIndexCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexIndexCalsavoRowDeleted As LorvoVexIndexCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
