Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RenvaNor
    
    <System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("DsProGenFo"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Partial Public Class DsProGenFo
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Holds one field per typed table. Each property below returns its field as is. The XML
        ''' restore path adds a typed table only when the incoming schema names it, so code reading
        ''' a property should allow for a table the sender did not include.
        ''' </summary>
        Private tableFoDORDAVIOInstructionTrnHst As FoDORDAVIOInstructionTrnHstDataTable
        
        ''' <summary>
        ''' Typed as FoDORDAVIOInstructionTrnDataTable, the same class the XML restore path builds
        ''' for the schema name "FoDORDAVIOInstructionTrn". It has no initializer, so it starts as
        ''' Nothing.
        ''' </summary>
        Private tableFoDORDAVIOInstructionTrn As FoDORDAVIOInstructionTrnDataTable
        
        ''' <summary>
        ''' Same type as the table the restore path wraps for the schema name "FoCTMMapStockPdf".
        ''' Outside code reads it only through the FoCTMMapStockPdf property.
        ''' </summary>
        Private tableFoCTMMapStockPdf As FoCTMMapStockPdfDataTable
        
        ''' <summary>
        ''' The underscore is part of the field, the typed class and the lookup string
        ''' "LorvoVexPositionMstHst_Overview". Renaming one of them without the others breaks the
        ''' match between them.
        ''' </summary>
        Private tableLorvoVexPositionMstHst_Overview As LorvoVexPositionMstHst_OverviewDataTable
        
        ''' <summary>
        ''' The leading lowercase p appears in the field, the property, the typed class and the
        ''' restore lookup string, so all four keep the same spelling.
        ''' </summary>
        Private tablepLorvoVexNavTwrrHstProductMarketValueChartData As pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable
        
        ''' <summary>
        ''' First of three Calsavo tables. The restore path checks each of them separately, so any
        ''' one can be present without the others.
        ''' </summary>
        Private tableFoDORDAVIOUploadFieldCalsavo As FoDORDAVIOUploadFieldCalsavoDataTable
        
        ''' <summary>
        ''' Same type as the table built for the schema name "FoDORDAVIOUploadSourceIDCalsavo".
        ''' Neither constructor assigns this field directly.
        ''' </summary>
        Private tableFoDORDAVIOUploadSourceIDCalsavo As FoDORDAVIOUploadSourceIDCalsavoDataTable
        
        ''' <summary>
        ''' Third Calsavo table. The restore path adds it right after the source-ID table, which
        ''' sets its position in Tables.
        ''' </summary>
        Private tableFoDORDAVIOUploadMapCalsavo As FoDORDAVIOUploadMapCalsavoDataTable
        
        ''' <summary>
        ''' Same type as the table the restore path wraps for the schema name
        ''' "FoIntBloombergAIMTrn".
        ''' </summary>
        Private tableFoIntBloombergAIMTrn As FoIntBloombergAIMTrnDataTable
        
        ''' <summary>
        ''' Paired by type with the restore lookup "FoCTMPositionTrn". It starts as Nothing until
        ''' something assigns it.
        ''' </summary>
        Private tableFoCTMPositionTrn As FoCTMPositionTrnDataTable
        
        ''' <summary>
        ''' The only field here whose name has no Fo, SELDALIX, FENNODEX, LorvoVex or Model prefix.
        ''' The lookup string "CTMMatchedTradeRpt" matches it exactly.
        ''' </summary>
        Private tableCTMMatchedTradeRpt As CTMMatchedTradeRptDataTable
        
        ''' <summary>
        ''' Transaction table. Its history twin, tableFoDORDAVIOTransactionTrnHst, is a separate
        ''' field of a separate class.
        ''' </summary>
        Private tableFoDORDAVIOTransactionTrn As FoDORDAVIOTransactionTrnDataTable
        
        ''' <summary>
        ''' History counterpart of the transaction table. The restore path checks for it
        ''' independently, so either one can be present alone.
        ''' </summary>
        Private tableFoDORDAVIOTransactionTrnHst As FoDORDAVIOTransactionTrnHstDataTable
        
        ''' <summary>
        ''' Same type as the table built for the schema name "FoCTMMapFundPdf", which sits next to
        ''' the stock table in the field list.
        ''' </summary>
        Private tableFoCTMMapFundPdf As FoCTMMapFundPdfDataTable
        
        ''' <summary>
        ''' The sp_ prefix is kept verbatim in the field, the class and the lookup string
        ''' "sp_MIDENOCustodianUploadProcess".
        ''' </summary>
        Private tablesp_MIDENOCustodianUploadProcess As sp_MIDENOCustodianUploadProcessDataTable
        
        ''' <summary>
        ''' First of three ModelPortfolio tables. Each one is restored only when its own name
        ''' appears in the schema.
        ''' </summary>
        Private tableModelPortfolioOverview As ModelPortfolioOverviewDataTable
        
        ''' <summary>
        ''' Same type as the table the restore path wraps for the schema name
        ''' "ModelPortfolioFundList".
        ''' </summary>
        Private tableModelPortfolioFundList As ModelPortfolioFundListDataTable
        
        ''' <summary>
        ''' Last of the ModelPortfolio tables, both in field order and in restore order.
        ''' </summary>
        Private tableModelPortfolioFundDetails As ModelPortfolioFundDetailsDataTable
        
        ''' <summary>
        ''' The trailing 2 is part of the name. It matches the lookup string "SELDALIX_MstClntPrd2"
        ''' and no other.
        ''' </summary>
        Private tableSELDALIX_MstClntPrd2 As SELDALIX_MstClntPrd2DataTable
        
        ''' <summary>
        ''' Same type as the table built for the schema name "FENNODEX_AIMS_CorpAction".
        ''' </summary>
        Private tableFENNODEX_AIMS_CorpAction As FENNODEX_AIMS_CorpActionDataTable
        
        ''' <summary>
        ''' Same type as the table the restore path wraps for the schema name
        ''' "SELDALIX_MstJointAcct".
        ''' </summary>
        Private tableSELDALIX_MstJointAcct As SELDALIX_MstJointAcctDataTable
        
        ''' <summary>
        ''' Distinct from tableSELDALIX_MstClient and tableSELDALIX_MstClient_GetSI. Each of the
        ''' three has its own class and its own lookup string.
        ''' </summary>
        Private tableSELDALIX_MstClient2 As SELDALIX_MstClient2DataTable
        
        ''' <summary>
        ''' Same type as the table built for the schema name "SELDALIX_MstClntFBank".
        ''' </summary>
        Private tableSELDALIX_MstClntFBank As SELDALIX_MstClntFBankDataTable
        
        ''' <summary>
        ''' Same type as the table the restore path wraps for the schema name "SELDALIX_TrnTrust".
        ''' </summary>
        Private tableSELDALIX_TrnTrust As SELDALIX_TrnTrustDataTable
        
        ''' <summary>
        ''' The base SELDALIX_MstClient table. Because lookups use whole names, the restore path
        ''' never confuses it with the entries that end in 2 or _GetSI.
        ''' </summary>
        Private tableSELDALIX_MstClient As SELDALIX_MstClientDataTable
        
        ''' <summary>
        ''' The _Sec variant is declared and restored before TmpFENNODEX_AIMS_TradeImport, which is
        ''' a separate field and class.
        ''' </summary>
        Private tableTmpFENNODEX_AIMS_TradeImport_Sec As TmpFENNODEX_AIMS_TradeImport_SecDataTable
        
        ''' <summary>
        ''' Same type as the table built for the schema name
        ''' "SELDALIX_SyncAmlataggingToFundGrpAssign".
        ''' </summary>
        Private tableSELDALIX_SyncAmlataggingToFundGrpAssign As SELDALIX_SyncAmlataggingToFundGrpAssignDataTable
        
        ''' <summary>
        ''' The plain trade-import table. The restore path checks for it separately from its _Sec
        ''' sibling.
        ''' </summary>
        Private tableTmpFENNODEX_AIMS_TradeImport As TmpFENNODEX_AIMS_TradeImportDataTable
        
        ''' <summary>
        ''' Same type as the table the restore path wraps for the schema name
        ''' "SELDALIX_MstClient_GetSI".
        ''' </summary>
        Private tableSELDALIX_MstClient_GetSI As SELDALIX_MstClient_GetSIDataTable
        
        ''' <summary>
        ''' Last typed table in the field list and last in restore order, so when it is present it
        ''' is the final typed table in Tables.
        ''' </summary>
        Private tableSELDALIX_GetForceSellTransaction As SELDALIX_GetForceSellTransactionDataTable
        
        ''' <summary>
        ''' Defaults to IncludeSchema, so a serialized instance carries its own schema and the
        ''' receiver can rebuild the tables from the stream alone. With ExcludeSchema the stream is
        ''' smaller, but the receiving side reads the schema straight into an instance that must
        ''' already have the same table layout.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' Default constructor. It builds an empty instance in three steps: base construction,
        ''' table setup inside an initialization bracket, then schema-change handlers.
        ''' DebuggerNonUserCode makes the debugger step over it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' A Visual Basic constructor must call the base constructor first. This call yields an
            ' empty DataSet that InitClass then works on.
            MyBase.New
            ' BeginInit and EndInit bracket table setup so the DataSet treats it as one
            ' initialization rather than a series of separate schema edits.
            Me.BeginInit
            ' InitClass runs inside the bracket and before any handler is attached, so collection
            ' changes it makes do not reach SchemaChanged.
            Me.InitClass
            ' One handler serves both Tables and Relations, so adding or removing either after
            ' construction reaches SchemaChanged the same way.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            ' MyBase.Tables is the same object that the Shadows Tables property below returns, so
            ' code that later reaches the collection through either path raises this handler.
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            ' Relations is not redeclared in this class, so MyBase.Relations hooks the base
            ' relation collection directly.
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            ' No Try/Finally surrounds the bracket, so an exception from InitClass leaves New
            ' before EndInit runs.
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor, reached through ISerializable-style construction rather
        ''' than by ordinary callers, which is why it is Protected. It splits on binary versus XML
        ''' format and then, for XML, on whether the schema was included.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' False tells the base constructor not to build the schema itself. In binary format it
            ' still restores tables and rows. In XML format it returns early and leaves both
            ' schema and rows to the steps below.
            MyBase.New(info, context, false)
            ' Binary format: tables and rows already exist at this point, so only InitVars and the
            ' handlers remain. The early Return skips every XML step, including
            ' GetSerializationData.
            If (Me.IsBinarySerialized(info, context) = true) Then
                ' Called with False here. The IncludeSchema branch instead calls InitVars with no
                ' argument after Merge.
                Me.InitVars(false)
                ' This branch repeats the handler hookup because its Return comes before the
                ' hookup at the end of the constructor.
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                ' Me.Tables resolves to the Shadows property, which returns MyBase.Tables, so this
                ' is the same collection the XML path hooks through MyBase.
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                ' Me.Relations is the base collection, the same one the XML path hooks at its end.
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                ' Without this Return, the XML schema steps would run against tables the binary
                ' restore has already created.
                Return
            End If
            ' Both branches need the schema string, so it is read before the mode check. It is
            ' stored under the key "XmlSchema". SerializationInfo.GetValue throws when that key is
            ' absent, so a stream without it fails here.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' DetermineSchemaSerializationMode reads the mode the sender recorded in the stream.
            ' It does not read the _schemaSerializationMode field of this new instance, which
            ' still holds its IncludeSchema initializer.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' The schema goes into a separate DataSet first, so each table can be wrapped in
                ' its typed class before anything is added to this instance.
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ' A malformed schema string throws here, before any table has been added to this
                ' instance.
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                ' Each table is looked up by the name the sender wrote into the schema. A name not
                ' present yields Nothing and that table is skipped, not created empty. These
                ' strings must stay in step with the sender's table names, or the table is
                ' silently left out on restore.
                If (Not (ds.Tables("FoDORDAVIOInstructionTrnHst")) Is Nothing) Then
                    ' Tables.Add appends, so typed tables enter Tables in the order of these
                    ' checks. Any extra tables that Merge brings in later come after all of them.
                    MyBase.Tables.Add(New FoDORDAVIOInstructionTrnHstDataTable(ds.Tables("FoDORDAVIOInstructionTrnHst")))
                End If
                If (Not (ds.Tables("FoDORDAVIOInstructionTrn")) Is Nothing) Then
                    ' Each name is written twice, once for the test and once for the constructor
                    ' argument. The two strings must stay identical, or the test and the wrapped
                    ' table refer to different entries.
                    MyBase.Tables.Add(New FoDORDAVIOInstructionTrnDataTable(ds.Tables("FoDORDAVIOInstructionTrn")))
                End If
                If (Not (ds.Tables("FoCTMMapStockPdf")) Is Nothing) Then
                    ' The stock and fund PDF map tables are checked at separate points in this
                    ' list, so their indexes in Tables are not adjacent.
                    MyBase.Tables.Add(New FoCTMMapStockPdfDataTable(ds.Tables("FoCTMMapStockPdf")))
                End If
                If (Not (ds.Tables("LorvoVexPositionMstHst_Overview")) Is Nothing) Then
                    MyBase.Tables.Add(New LorvoVexPositionMstHst_OverviewDataTable(ds.Tables("LorvoVexPositionMstHst_Overview")))
                End If
                If (Not (ds.Tables("pLorvoVexNavTwrrHstProductMarketValueChartData")) Is Nothing) Then
                    ' This lookup string must keep the leading lowercase p to find a table the
                    ' sender named the same way.
                    MyBase.Tables.Add(New pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable(ds.Tables("pLorvoVexNavTwrrHstProductMarketValueChartData")))
                End If
                If (Not (ds.Tables("FoDORDAVIOUploadFieldCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New FoDORDAVIOUploadFieldCalsavoDataTable(ds.Tables("FoDORDAVIOUploadFieldCalsavo")))
                End If
                If (Not (ds.Tables("FoDORDAVIOUploadSourceIDCalsavo")) Is Nothing) Then
                    MyBase.Tables.Add(New FoDORDAVIOUploadSourceIDCalsavoDataTable(ds.Tables("FoDORDAVIOUploadSourceIDCalsavo")))
                End If
                If (Not (ds.Tables("FoDORDAVIOUploadMapCalsavo")) Is Nothing) Then
                    ' Example: if the schema names only FoDORDAVIOUploadFieldCalsavo and
                    ' FoDORDAVIOUploadMapCalsavo, those two are added here and the source-ID table
                    ' between them is skipped.
                    MyBase.Tables.Add(New FoDORDAVIOUploadMapCalsavoDataTable(ds.Tables("FoDORDAVIOUploadMapCalsavo")))
                End If
                If (Not (ds.Tables("FoIntBloombergAIMTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New FoIntBloombergAIMTrnDataTable(ds.Tables("FoIntBloombergAIMTrn")))
                End If
                If (Not (ds.Tables("FoCTMPositionTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New FoCTMPositionTrnDataTable(ds.Tables("FoCTMPositionTrn")))
                End If
                If (Not (ds.Tables("CTMMatchedTradeRpt")) Is Nothing) Then
                    ' The table is found by its plain name "CTMMatchedTradeRpt", with no prefix,
                    ' matching its field and class.
                    MyBase.Tables.Add(New CTMMatchedTradeRptDataTable(ds.Tables("CTMMatchedTradeRpt")))
                End If
                If (Not (ds.Tables("FoDORDAVIOTransactionTrn")) Is Nothing) Then
                    MyBase.Tables.Add(New FoDORDAVIOTransactionTrnDataTable(ds.Tables("FoDORDAVIOTransactionTrn")))
                End If
                If (Not (ds.Tables("FoDORDAVIOTransactionTrnHst")) Is Nothing) Then
                    ' The history table is tested independently of the transaction table above it,
                    ' so a schema with only the history table still restores it.
                    MyBase.Tables.Add(New FoDORDAVIOTransactionTrnHstDataTable(ds.Tables("FoDORDAVIOTransactionTrnHst")))
                End If
                If (Not (ds.Tables("FoCTMMapFundPdf")) Is Nothing) Then
                    MyBase.Tables.Add(New FoCTMMapFundPdfDataTable(ds.Tables("FoCTMMapFundPdf")))
                End If
                If (Not (ds.Tables("sp_MIDENOCustodianUploadProcess")) Is Nothing) Then
                    ' The sp_ prefix is part of the schema name the sender writes, so the lookup
                    ' keeps it.
                    MyBase.Tables.Add(New sp_MIDENOCustodianUploadProcessDataTable(ds.Tables("sp_MIDENOCustodianUploadProcess")))
                End If
                If (Not (ds.Tables("ModelPortfolioOverview")) Is Nothing) Then
                    MyBase.Tables.Add(New ModelPortfolioOverviewDataTable(ds.Tables("ModelPortfolioOverview")))
                End If
                If (Not (ds.Tables("ModelPortfolioFundList")) Is Nothing) Then
                    MyBase.Tables.Add(New ModelPortfolioFundListDataTable(ds.Tables("ModelPortfolioFundList")))
                End If
                If (Not (ds.Tables("ModelPortfolioFundDetails")) Is Nothing) Then
                    ' Example: a schema naming only ModelPortfolioOverview and
                    ' ModelPortfolioFundList produces two typed tables in the steps above.
                    ' ModelPortfolioFundDetails is then not added to Tables.
                    MyBase.Tables.Add(New ModelPortfolioFundDetailsDataTable(ds.Tables("ModelPortfolioFundDetails")))
                End If
                If (Not (ds.Tables("SELDALIX_MstClntPrd2")) Is Nothing) Then
                    MyBase.Tables.Add(New SELDALIX_MstClntPrd2DataTable(ds.Tables("SELDALIX_MstClntPrd2")))
                End If
                If (Not (ds.Tables("FENNODEX_AIMS_CorpAction")) Is Nothing) Then
                    MyBase.Tables.Add(New FENNODEX_AIMS_CorpActionDataTable(ds.Tables("FENNODEX_AIMS_CorpAction")))
                End If
                If (Not (ds.Tables("SELDALIX_MstJointAcct")) Is Nothing) Then
                    MyBase.Tables.Add(New SELDALIX_MstJointAcctDataTable(ds.Tables("SELDALIX_MstJointAcct")))
                End If
                If (Not (ds.Tables("SELDALIX_MstClient2")) Is Nothing) Then
                    ' Whole-name lookup means "SELDALIX_MstClient2" never matches
                    ' "SELDALIX_MstClient" or "SELDALIX_MstClient_GetSI", and the reverse also
                    ' holds.
                    MyBase.Tables.Add(New SELDALIX_MstClient2DataTable(ds.Tables("SELDALIX_MstClient2")))
                End If
                If (Not (ds.Tables("SELDALIX_MstClntFBank")) Is Nothing) Then
                    MyBase.Tables.Add(New SELDALIX_MstClntFBankDataTable(ds.Tables("SELDALIX_MstClntFBank")))
                End If
                If (Not (ds.Tables("SELDALIX_TrnTrust")) Is Nothing) Then
                    MyBase.Tables.Add(New SELDALIX_TrnTrustDataTable(ds.Tables("SELDALIX_TrnTrust")))
                End If
                If (Not (ds.Tables("SELDALIX_MstClient")) Is Nothing) Then
                    MyBase.Tables.Add(New SELDALIX_MstClientDataTable(ds.Tables("SELDALIX_MstClient")))
                End If
                If (Not (ds.Tables("TmpFENNODEX_AIMS_TradeImport_Sec")) Is Nothing) Then
                    ' The _Sec table is checked before the plain trade-import table, so when both
                    ' are present it gets the lower index.
                    MyBase.Tables.Add(New TmpFENNODEX_AIMS_TradeImport_SecDataTable(ds.Tables("TmpFENNODEX_AIMS_TradeImport_Sec")))
                End If
                If (Not (ds.Tables("SELDALIX_SyncAmlataggingToFundGrpAssign")) Is Nothing) Then
                    MyBase.Tables.Add(New SELDALIX_SyncAmlataggingToFundGrpAssignDataTable(ds.Tables("SELDALIX_SyncAmlataggingToFundGrpAssign")))
                End If
                If (Not (ds.Tables("TmpFENNODEX_AIMS_TradeImport")) Is Nothing) Then
                    MyBase.Tables.Add(New TmpFENNODEX_AIMS_TradeImportDataTable(ds.Tables("TmpFENNODEX_AIMS_TradeImport")))
                End If
                If (Not (ds.Tables("SELDALIX_MstClient_GetSI")) Is Nothing) Then
                    ' The _GetSI table has its own check, independent of the two other
                    ' SELDALIX_MstClient tables.
                    MyBase.Tables.Add(New SELDALIX_MstClient_GetSIDataTable(ds.Tables("SELDALIX_MstClient_GetSI")))
                End If
                If (Not (ds.Tables("SELDALIX_GetForceSellTransaction")) Is Nothing) Then
                    ' After this last check, the only way another table enters this instance is
                    ' the Merge below, as an untyped DataTable.
                    MyBase.Tables.Add(New SELDALIX_GetForceSellTransactionDataTable(ds.Tables("SELDALIX_GetForceSellTransaction")))
                End If
                ' Dataset-level settings are copied from the sent schema before Merge, so Locale,
                ' CaseSensitive and EnforceConstraints are already in place when relations and
                ' constraints arrive.
                Me.DataSetName = ds.DataSetName
                ' Prefix is the XML namespace prefix used when this instance writes XML, so it now
                ' matches the sender's.
                Me.Prefix = ds.Prefix
                ' Namespace sets the XML namespace of the written root element and of tables that
                ' do not set their own.
                Me.Namespace = ds.Namespace
                ' Locale sets the culture used for string comparison and sorting. With the
                ' sender's culture, sort order and key matching behave as they did on the sending
                ' side.
                Me.Locale = ds.Locale
                ' Example: with CaseSensitive False, key values "abc" and "ABC" count as equal, so
                ' a unique constraint rejects the second row. With True, both rows are accepted.
                Me.CaseSensitive = ds.CaseSensitive
                ' When this is False, constraint violations are not checked during the Merge and
                ' row loading that follow.
                Me.EnforceConstraints = ds.EnforceConstraints
                ' The source holds schema only, so this brings in relations, constraints and any
                ' table the list above did not name. MissingSchemaAction.Add is what lets those
                ' extra tables in; they arrive as plain DataTables and have no typed property.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' Runs after Merge so it sees the final set of tables.
                Me.InitVars
            Else
                ' ExcludeSchema: no temporary DataSet and no typed wrapping. The schema is read
                ' straight into this instance, so its existing tables must match the sender's
                ' layout.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Rows are loaded only after the schema exists in either branch. Loading them earlier
            ' would leave them no columns to land in.
            Me.GetSerializationData(info, context)
            ' Handlers are attached last so that tables and relations added during restore do not
            ' raise SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            ' Tables is reached through MyBase and Relations through Me, but both are the base
            ' collections, the same ones the default constructor hooks.
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Every table property follows this pattern: a read-only getter that returns the stored
        ''' field with no lookup or check. Content visibility lets designer serialization reach into
        ''' the table itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoDORDAVIOInstructionTrnHst() As FoDORDAVIOInstructionTrnHstDataTable
            Get
                ' Each call reads the field again, so a caller that holds the returned reference
                ' does not see later reassignments of the field.
                Return Me.tableFoDORDAVIOInstructionTrnHst
            End Get
        End Property
        
        ''' <summary>
        ''' Typed as FoDORDAVIOInstructionTrnDataTable, so callers get the table's typed members
        ''' without a cast. Its value is whatever the field holds at call time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoDORDAVIOInstructionTrn() As FoDORDAVIOInstructionTrnDataTable
            Get
                Return Me.tableFoDORDAVIOInstructionTrn
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stock PDF map table as its typed class. Browsable(False) keeps it out of the
        ''' property grid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoCTMMapStockPdf() As FoCTMMapStockPdfDataTable
            Get
                Return Me.tableFoCTMMapStockPdf
            End Get
        End Property
        
        ''' <summary>
        ''' Returns tableLorvoVexPositionMstHst_Overview with its underscore-bearing type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexPositionMstHst_Overview() As LorvoVexPositionMstHst_OverviewDataTable
            Get
                Return Me.tableLorvoVexPositionMstHst_Overview
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the chart-data table. The property name keeps the leading lowercase p of the
        ''' field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pLorvoVexNavTwrrHstProductMarketValueChartData() As pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable
            Get
                Return Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the first Calsavo table. The other two Calsavo properties are independent reads
        ''' of their own fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoDORDAVIOUploadFieldCalsavo() As FoDORDAVIOUploadFieldCalsavoDataTable
            Get
                Return Me.tableFoDORDAVIOUploadFieldCalsavo
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the source-ID Calsavo table as its typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoDORDAVIOUploadSourceIDCalsavo() As FoDORDAVIOUploadSourceIDCalsavoDataTable
            Get
                Return Me.tableFoDORDAVIOUploadSourceIDCalsavo
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the map Calsavo table as its typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoDORDAVIOUploadMapCalsavo() As FoDORDAVIOUploadMapCalsavoDataTable
            Get
                Return Me.tableFoDORDAVIOUploadMapCalsavo
            End Get
        End Property
        
        ''' <summary>
        ''' Returns tableFoIntBloombergAIMTrn with no lookup by name, so it does not depend on the
        ''' table's current name in Tables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoIntBloombergAIMTrn() As FoIntBloombergAIMTrnDataTable
            Get
                Return Me.tableFoIntBloombergAIMTrn
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the position table as its typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoCTMPositionTrn() As FoCTMPositionTrnDataTable
            Get
                Return Me.tableFoCTMPositionTrn
            End Get
        End Property
        
        ''' <summary>
        ''' Returns tableCTMMatchedTradeRpt as its typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property CTMMatchedTradeRpt() As CTMMatchedTradeRptDataTable
            Get
                Return Me.tableCTMMatchedTradeRpt
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the transaction table. Its history counterpart has a separate property below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoDORDAVIOTransactionTrn() As FoDORDAVIOTransactionTrnDataTable
            Get
                Return Me.tableFoDORDAVIOTransactionTrn
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the transaction history table as its typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoDORDAVIOTransactionTrnHst() As FoDORDAVIOTransactionTrnHstDataTable
            Get
                Return Me.tableFoDORDAVIOTransactionTrnHst
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the fund PDF map table as its typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FoCTMMapFundPdf() As FoCTMMapFundPdfDataTable
            Get
                Return Me.tableFoCTMMapFundPdf
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the table typed by sp_MIDENOCustodianUploadProcessDataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_MIDENOCustodianUploadProcess() As sp_MIDENOCustodianUploadProcessDataTable
            Get
                Return Me.tablesp_MIDENOCustodianUploadProcess
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the ModelPortfolio overview table as its typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ModelPortfolioOverview() As ModelPortfolioOverviewDataTable
            Get
                Return Me.tableModelPortfolioOverview
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the ModelPortfolio fund list table as its typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ModelPortfolioFundList() As ModelPortfolioFundListDataTable
            Get
                Return Me.tableModelPortfolioFundList
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the ModelPortfolio fund details table as its typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ModelPortfolioFundDetails() As ModelPortfolioFundDetailsDataTable
            Get
                Return Me.tableModelPortfolioFundDetails
            End Get
        End Property
        
        ''' <summary>
        ''' Returns tableSELDALIX_MstClntPrd2 as its typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SELDALIX_MstClntPrd2() As SELDALIX_MstClntPrd2DataTable
            Get
                Return Me.tableSELDALIX_MstClntPrd2
            End Get
        End Property
        
        ''' <summary>
        ''' Returns tableFENNODEX_AIMS_CorpAction as its typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FENNODEX_AIMS_CorpAction() As FENNODEX_AIMS_CorpActionDataTable
            Get
                Return Me.tableFENNODEX_AIMS_CorpAction
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the joint-account table as its typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SELDALIX_MstJointAcct() As SELDALIX_MstJointAcctDataTable
            Get
                Return Me.tableSELDALIX_MstJointAcct
            End Get
        End Property
        
        ''' <summary>
        ''' Returns tableSELDALIX_MstClient2, a different object from the SELDALIX_MstClient
        ''' property's table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SELDALIX_MstClient2() As SELDALIX_MstClient2DataTable
            Get
                Return Me.tableSELDALIX_MstClient2
            End Get
        End Property
        
        ''' <summary>
        ''' Returns tableSELDALIX_MstClntFBank as its typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SELDALIX_MstClntFBank() As SELDALIX_MstClntFBankDataTable
            Get
                Return Me.tableSELDALIX_MstClntFBank
            End Get
        End Property
        
        ''' <summary>
        ''' Returns tableSELDALIX_TrnTrust as its typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SELDALIX_TrnTrust() As SELDALIX_TrnTrustDataTable
            Get
                Return Me.tableSELDALIX_TrnTrust
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the base SELDALIX_MstClient table as its typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SELDALIX_MstClient() As SELDALIX_MstClientDataTable
            Get
                Return Me.tableSELDALIX_MstClient
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the _Sec trade-import table, separate from the plain trade-import property
        ''' below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property TmpFENNODEX_AIMS_TradeImport_Sec() As TmpFENNODEX_AIMS_TradeImport_SecDataTable
            Get
                Return Me.tableTmpFENNODEX_AIMS_TradeImport_Sec
            End Get
        End Property
        
        ''' <summary>
        ''' Returns tableSELDALIX_SyncAmlataggingToFundGrpAssign as its typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SELDALIX_SyncAmlataggingToFundGrpAssign() As SELDALIX_SyncAmlataggingToFundGrpAssignDataTable
            Get
                Return Me.tableSELDALIX_SyncAmlataggingToFundGrpAssign
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the plain trade-import table as its typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property TmpFENNODEX_AIMS_TradeImport() As TmpFENNODEX_AIMS_TradeImportDataTable
            Get
                Return Me.tableTmpFENNODEX_AIMS_TradeImport
            End Get
        End Property
        
        ''' <summary>
        ''' Returns tableSELDALIX_MstClient_GetSI as its typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SELDALIX_MstClient_GetSI() As SELDALIX_MstClient_GetSIDataTable
            Get
                Return Me.tableSELDALIX_MstClient_GetSI
            End Get
        End Property
        
        ''' <summary>
        ''' Last table property. Like the others, it has only a getter, so callers cannot swap the
        ''' table object through it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SELDALIX_GetForceSellTransaction() As SELDALIX_GetForceSellTransactionDataTable
            Get
                Return Me.tableSELDALIX_GetForceSellTransaction
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike the table properties, this one is Browsable and Visible, so it appears in the
        ''' property grid and designer code writes its value rather than its contents.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
            Get
                ' The deserialization constructor never assigns this field. A restored instance
                ' therefore reports IncludeSchema even when the sender used ExcludeSchema, until
                ' the value is set.
                Return Me._schemaSerializationMode
            End Get
            Set
                ' Any mode is accepted without a check. The value takes effect the next time this
                ' instance is serialized.
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows returns the same collection as the base. It only changes designer serialization
        ''' to Hidden, because each table is already serialized through its own property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
            Get
                ' Because this is Shadows rather than Overrides, a caller holding a DataSet-typed
                ' reference gets the base property, but both paths return the same collection
                ' object.
                Return MyBase.Tables
            End Get
        End Property
        
    End Class
    
End Namespace
