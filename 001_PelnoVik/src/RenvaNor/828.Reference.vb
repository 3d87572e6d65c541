' Defines a typed DataSet that holds one strongly typed table per named result set or table, keeps
' each table in a private field, and exposes the first few through read-only properties that
' return those fields. The default constructor builds the schema inside a BeginInit/EndInit pair
' and only then subscribes SchemaChanged to the Tables and Relations collections. The
' serialization constructor rebuilds an instance from SerializationInfo in one of three ways. For
' binary payloads it leaves the restore to the DataSet base. For XML payloads that include the
' schema it rebuilds every known table from that schema and merges the rest. For XML payloads
' without a schema it reads the stored schema straight into the instance. In both constructors the
' handlers are attached last, so building or restoring the schema does not raise SchemaChanged.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RenvaNor
	
	<System.Serializable(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.ComponentModel.ToolboxItem(true),  _
	 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
	 System.Xml.Serialization.XmlRootAttribute("DsProUTFFo"),  _
	 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
	Partial Public Class DsProUTFFo
		Inherits DataSet
		
		''' <summary>
		''' Each field of this form backs the property named like it without the "table" prefix, and
		''' that property returns the field itself rather than a copy, so callers and the DataSet
		''' share one table instance.
		''' </summary>
		Private tablepFoUTFSwitchTrn As pFoUTFSwitchTrnDataTable
		
		''' <summary>
		''' Backs the sp_UTFGetCurrentUnitnValueForRedeemption property; its deserialization lookup
		''' key is the same name spelled exactly as here, misspelling included, so renaming either
		''' side alone would stop the table being rebuilt as this type.
		''' </summary>
		Private tablesp_UTFGetCurrentUnitnValueForRedeemption As sp_UTFGetCurrentUnitnValueForRedeemptionDataTable
		
		''' <summary>
		''' Backs the pGetUTFSetDate property, which returns this field unchanged, so it reads as
		''' Nothing until something assigns it.
		''' </summary>
		Private tablepGetUTFSetDate As pGetUTFSetDateDataTable
		
		Private tablesp_GetUnitTransferByDateNGroupID As sp_GetUnitTransferByDateNGroupIDDataTable
		
		Private tableaaUTFIncomeDistMethodCalsavo As aaUTFIncomeDistMethodCalsavoDataTable
		
		Private tablespUTFTrnProcess As spUTFTrnProcessDataTable
		
		Private tableBoUTFProcessSequenceCalsavo As BoUTFProcessSequenceCalsavoDataTable
		
		Private tableBoUTFProcessGrpCalsavo As BoUTFProcessGrpCalsavoDataTable
		
		Private tableaaUTFTransactionLimitCalsavo As aaUTFTransactionLimitCalsavoDataTable
		
		Private tableUTFEntryView As UTFEntryViewDataTable
		
		Private tablesp_CheckUTFFOPos As sp_CheckUTFFOPosDataTable
		
		Private tablespGenIncomeDistribution As spGenIncomeDistributionDataTable
		
		Private tablespEODUpdateReInvUnit As spEODUpdateReInvUnitDataTable
		
		Private tablespResetIncomeDistribution As spResetIncomeDistributionDataTable
		
		Private tablespIncomeDistAccUnitsDetails As spIncomeDistAccUnitsDetailsDataTable
		
		Private tablepGetCrCnSumbyValueDate As pGetCrCnSumbyValueDateDataTable
		
		Private tableBoAAAUPricingTrn As BoAAAUPricingTrnDataTable
		
		Private tableBoAAAUPricingInputTrn As BoAAAUPricingInputTrnDataTable
		
		Private tableBoAAAUPricingInputTrnSettleDate As BoAAAUPricingInputTrnSettleDateDataTable
		
		Private tableBoAAAUPricingInputTrnPerfEqual As BoAAAUPricingInputTrnPerfEqualDataTable
		
		''' <summary>
		''' The leading underscore is part of the table name: the deserializing constructor looks
		''' the table up as "_Setting", so the field, type and schema name must keep it.
		''' </summary>
		Private table_Setting As _SettingDataTable
		
		Private tableaaDORDAVIOFundCalsavo As aaDORDAVIOFundCalsavoDataTable
		
		Private tablespAutoCreateMaturedFundOPOrder As spAutoCreateMaturedFundOPOrderDataTable
		
		Private tablespUTFExecuteModule As spUTFExecuteModuleDataTable
		
		''' <summary>
		''' Backs the typed table that the deserializing constructor restores under the key
		''' "pLorvoVexPositionMstHstSelectUTFCurCorp", matching this field's suffix exactly.
		''' </summary>
		Private tablepLorvoVexPositionMstHstSelectUTFCurCorp As pLorvoVexPositionMstHstSelectUTFCurCorpDataTable
		
		Private tablesp_UTFCoolingOff As sp_UTFCoolingOffDataTable
		
		Private tableaaUTFAttributeCalsavo As aaUTFAttributeCalsavoDataTable
		
		Private tableaaUTFAttributeCodeCalsavo As aaUTFAttributeCodeCalsavoDataTable
		
		Private tableaaUTFRSPCalsavo As aaUTFRSPCalsavoDataTable
		
		Private tablesp_UTFGetStockPrice As sp_UTFGetStockPriceDataTable
		
		Private tableBoUTFUnitPricesTrn As BoUTFUnitPricesTrnDataTable
		
		Private tablesp_UTFGetEditnReversalView As sp_UTFGetEditnReversalViewDataTable
		
		Private tablespSimulateIncomeDistribution As spSimulateIncomeDistributionDataTable
		
		Private tablespUTFMatchingProcess As spUTFMatchingProcessDataTable
		
		Private tablespUTFMatchingProcessEdit As spUTFMatchingProcessEditDataTable
		
		Private tablespUTFUpdateInterSwitchInValue As spUTFUpdateInterSwitchInValueDataTable
		
		Private tableTrnImportFile As TrnImportFileDataTable
		
		Private tableTrnClientBank As TrnClientBankDataTable
		
		Private tableTrnImportFileMap As TrnImportFileMapDataTable
		
		Private tableTrnMessage As TrnMessageDataTable
		
		Private tableTempVVMapping As TempVVMappingDataTable
		
		Private tableaaUTFCorporateEvent As aaUTFCorporateEventDataTable
		
		Private tablepaaUTFCorporateEventSelectStatus As paaUTFCorporateEventSelectStatusDataTable
		
		Private tablesp_GetDataAfterUTFCorpEvent As sp_GetDataAfterUTFCorpEventDataTable
		
		Private tableTrnRSP As TrnRSPDataTable
		
		Private tableaaUTFComCategoryCalsavo As aaUTFComCategoryCalsavoDataTable
		
		Private tablespUTFFoListing As spUTFFoListingDataTable
		
		Private tableaaUTFRSPOrderHst As aaUTFRSPOrderHstDataTable
		
		Private tableFoUTFPositionTrn As FoUTFPositionTrnDataTable
		
		Private tableFoUTFPositionTrnHst As FoUTFPositionTrnHstDataTable
		
		Private tablespGetIncDistributionUnit As spGetIncDistributionUnitDataTable
		
		Private tablesp_UTFGetInterSwitchEditing As sp_UTFGetInterSwitchEditingDataTable
		
		Private tablesp_UTFGetInterSwitchView As sp_UTFGetInterSwitchViewDataTable
		
		Private tablesp_UTFGetOrderDetails As sp_UTFGetOrderDetailsDataTable
		
		Private tablepGetFoUTFTranApprovalByTradeDate As pGetFoUTFTranApprovalByTradeDateDataTable
		
		Private tableaaUTFIncomeDistEvent As aaUTFIncomeDistEventDataTable
		
		Private tableaaUTFRSPOrderHstArch As aaUTFRSPOrderHstArchDataTable
		
		Private tablesp_GetUTFOrderByFundHouseNTradeDt As sp_GetUTFOrderByFundHouseNTradeDtDataTable
		
		Private tablepFoUTFPositionTrnCheckUTFTrnIDStatus As pFoUTFPositionTrnCheckUTFTrnIDStatusDataTable
		
		Private tablefn_GetUTFFloatPrice As fn_GetUTFFloatPriceDataTable
		
		Private tableBoUTFDistTrn As BoUTFDistTrnDataTable
		
		Private tablefn_UTFSetProcessAccDate As fn_UTFSetProcessAccDateDataTable
		
		Private tabletmpUTFDailyIncomeDistTrn As tmpUTFDailyIncomeDistTrnDataTable
		
		Private tablespGenDailyIncomeDistTrn As spGenDailyIncomeDistTrnDataTable
		
		Private tablespUTFMatchingProcessRetail As spUTFMatchingProcessRetailDataTable
		
		Private tableaaUTFSecurityPdf As aaUTFSecurityPdfDataTable
		
		Private tablesp_GetCommisionChargesRate As sp_GetCommisionChargesRateDataTable
		
		Private tabletmpUTFDailyIncomeWithFundName As tmpUTFDailyIncomeWithFundNameDataTable
		
		Private tablesp_tmpUTFDailyIncomeDistTrnGetData As sp_tmpUTFDailyIncomeDistTrnGetDataDataTable
		
		''' <summary>
		''' The deserializing constructor looks this table up under the key "FoUTFLoadDataOrder",
		''' whose capitalisation differs from this type and field name, so the schema name and the
		''' type name are not interchangeable when searching Tables.
		''' </summary>
		Private tableFoUTFLoaddataorder As FoUTFLoaddataorderDataTable
		
		''' <summary>
		''' Starts as IncludeSchema, the same mode the deserializing constructor tests for when it
		''' chooses to rebuild each typed table from the schema stored with the data.
		''' </summary>
		Private _schemaSerializationMode As SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		
		''' <summary>
		''' Builds an empty instance whose tables come from InitClass rather than from any
		''' serialized payload.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub New()
			MyBase.New
			' InitClass runs between BeginInit and EndInit, so the DataSet treats all of its table
			' and relation setup as one initialization pass that is completed by EndInit.
			Me.BeginInit
			Me.InitClass
			' The handler is created and attached only after InitClass, so tables and relations
			' added during setup do not raise SchemaChanged, while any later addition or removal
			' does.
			Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
			AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
			AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
			' EndInit closes the pass opened by BeginInit; leaving it out would keep the DataSet
			' in its initializing state.
			Me.EndInit
		End Sub
		
		''' <summary>
		''' Restores an instance from SerializationInfo. It branches on the serialized format and
		''' schema mode, and always attaches the schema handlers last.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
			' Passing False for the construct-schema argument stops the DataSet base from building
			' the schema for XML payloads, leaving this constructor to rebuild typed tables
			' itself; binary payloads are still restored by the base.
			MyBase.New(info, context, false)
			' For a binary payload the base constructor has already restored tables and rows, so
			' this branch only calls InitVars(False), attaches the handlers and returns, skipping
			' all of the XML schema handling below.
			If (Me.IsBinarySerialized(info, context) = true) Then
				Me.InitVars(false)
				Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
				AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
				AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
				Return
			End If
			' The schema travels as a single XML string stored under the key "XmlSchema"; both of
			' the remaining branches parse it from memory through a StringReader.
			Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
			' DetermineSchemaSerializationMode reads the mode recorded in the payload.
			' IncludeSchema takes the typed rebuild path, and any other mode falls through to
			' reading the schema directly into this instance.
			If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
				' A scratch DataSet receives the parsed schema only, so the typed tables can be
				' built from its DataTable definitions before any rows are loaded.
				Dim ds As DataSet = New DataSet()
				ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
				' Each known table name is checked separately and skipped when absent, so a
				' payload carrying only some of these tables still loads. For example, a schema
				' holding just "TrnMessage" yields only a TrnMessageDataTable here.
				If (Not (ds.Tables("pFoUTFSwitchTrn")) Is Nothing) Then
					' Each present table is passed to the constructor of its typed table class
					' that takes a DataTable, and the result is added to Tables, so the typed
					' class rather than a plain DataTable owns that name.
					MyBase.Tables.Add(New pFoUTFSwitchTrnDataTable(ds.Tables("pFoUTFSwitchTrn")))
				End If
				If (Not (ds.Tables("sp_UTFGetCurrentUnitnValueForRedeemption")) Is Nothing) Then
					MyBase.Tables.Add(New sp_UTFGetCurrentUnitnValueForRedeemptionDataTable(ds.Tables("sp_UTFGetCurrentUnitnValueForRedeemption")))
				End If
				If (Not (ds.Tables("pGetUTFSetDate")) Is Nothing) Then
					MyBase.Tables.Add(New pGetUTFSetDateDataTable(ds.Tables("pGetUTFSetDate")))
				End If
				If (Not (ds.Tables("sp_GetUnitTransferByDateNGroupID")) Is Nothing) Then
					MyBase.Tables.Add(New sp_GetUnitTransferByDateNGroupIDDataTable(ds.Tables("sp_GetUnitTransferByDateNGroupID")))
				End If
				If (Not (ds.Tables("aaUTFIncomeDistMethodCalsavo")) Is Nothing) Then
					MyBase.Tables.Add(New aaUTFIncomeDistMethodCalsavoDataTable(ds.Tables("aaUTFIncomeDistMethodCalsavo")))
				End If
				If (Not (ds.Tables("spUTFTrnProcess")) Is Nothing) Then
					MyBase.Tables.Add(New spUTFTrnProcessDataTable(ds.Tables("spUTFTrnProcess")))
				End If
				If (Not (ds.Tables("BoUTFProcessSequenceCalsavo")) Is Nothing) Then
					MyBase.Tables.Add(New BoUTFProcessSequenceCalsavoDataTable(ds.Tables("BoUTFProcessSequenceCalsavo")))
				End If
				If (Not (ds.Tables("BoUTFProcessGrpCalsavo")) Is Nothing) Then
					MyBase.Tables.Add(New BoUTFProcessGrpCalsavoDataTable(ds.Tables("BoUTFProcessGrpCalsavo")))
				End If
				If (Not (ds.Tables("aaUTFTransactionLimitCalsavo")) Is Nothing) Then
					MyBase.Tables.Add(New aaUTFTransactionLimitCalsavoDataTable(ds.Tables("aaUTFTransactionLimitCalsavo")))
				End If
				If (Not (ds.Tables("UTFEntryView")) Is Nothing) Then
					MyBase.Tables.Add(New UTFEntryViewDataTable(ds.Tables("UTFEntryView")))
				End If
				If (Not (ds.Tables("sp_CheckUTFFOPos")) Is Nothing) Then
					MyBase.Tables.Add(New sp_CheckUTFFOPosDataTable(ds.Tables("sp_CheckUTFFOPos")))
				End If
				If (Not (ds.Tables("spGenIncomeDistribution")) Is Nothing) Then
					MyBase.Tables.Add(New spGenIncomeDistributionDataTable(ds.Tables("spGenIncomeDistribution")))
				End If
				If (Not (ds.Tables("spEODUpdateReInvUnit")) Is Nothing) Then
					MyBase.Tables.Add(New spEODUpdateReInvUnitDataTable(ds.Tables("spEODUpdateReInvUnit")))
				End If
				If (Not (ds.Tables("spResetIncomeDistribution")) Is Nothing) Then
					MyBase.Tables.Add(New spResetIncomeDistributionDataTable(ds.Tables("spResetIncomeDistribution")))
				End If
				If (Not (ds.Tables("spIncomeDistAccUnitsDetails")) Is Nothing) Then
					MyBase.Tables.Add(New spIncomeDistAccUnitsDetailsDataTable(ds.Tables("spIncomeDistAccUnitsDetails")))
				End If
				If (Not (ds.Tables("pGetCrCnSumbyValueDate")) Is Nothing) Then
					MyBase.Tables.Add(New pGetCrCnSumbyValueDateDataTable(ds.Tables("pGetCrCnSumbyValueDate")))
				End If
				If (Not (ds.Tables("BoAAAUPricingTrn")) Is Nothing) Then
					MyBase.Tables.Add(New BoAAAUPricingTrnDataTable(ds.Tables("BoAAAUPricingTrn")))
				End If
				If (Not (ds.Tables("BoAAAUPricingInputTrn")) Is Nothing) Then
					MyBase.Tables.Add(New BoAAAUPricingInputTrnDataTable(ds.Tables("BoAAAUPricingInputTrn")))
				End If
				If (Not (ds.Tables("BoAAAUPricingInputTrnSettleDate")) Is Nothing) Then
					MyBase.Tables.Add(New BoAAAUPricingInputTrnSettleDateDataTable(ds.Tables("BoAAAUPricingInputTrnSettleDate")))
				End If
				If (Not (ds.Tables("BoAAAUPricingInputTrnPerfEqual")) Is Nothing) Then
					MyBase.Tables.Add(New BoAAAUPricingInputTrnPerfEqualDataTable(ds.Tables("BoAAAUPricingInputTrnPerfEqual")))
				End If
				' The key "_Setting" must match the table name in the schema exactly, including
				' its leading underscore, for this table to come back as _SettingDataTable.
				If (Not (ds.Tables("_Setting")) Is Nothing) Then
					MyBase.Tables.Add(New _SettingDataTable(ds.Tables("_Setting")))
				End If
				If (Not (ds.Tables("aaDORDAVIOFundCalsavo")) Is Nothing) Then
					MyBase.Tables.Add(New aaDORDAVIOFundCalsavoDataTable(ds.Tables("aaDORDAVIOFundCalsavo")))
				End If
				If (Not (ds.Tables("spAutoCreateMaturedFundOPOrder")) Is Nothing) Then
					MyBase.Tables.Add(New spAutoCreateMaturedFundOPOrderDataTable(ds.Tables("spAutoCreateMaturedFundOPOrder")))
				End If
				If (Not (ds.Tables("spUTFExecuteModule")) Is Nothing) Then
					MyBase.Tables.Add(New spUTFExecuteModuleDataTable(ds.Tables("spUTFExecuteModule")))
				End If
				If (Not (ds.Tables("pLorvoVexPositionMstHstSelectUTFCurCorp")) Is Nothing) Then
					MyBase.Tables.Add(New pLorvoVexPositionMstHstSelectUTFCurCorpDataTable(ds.Tables("pLorvoVexPositionMstHstSelectUTFCurCorp")))
				End If
				If (Not (ds.Tables("sp_UTFCoolingOff")) Is Nothing) Then
					MyBase.Tables.Add(New sp_UTFCoolingOffDataTable(ds.Tables("sp_UTFCoolingOff")))
				End If
				If (Not (ds.Tables("aaUTFAttributeCalsavo")) Is Nothing) Then
					MyBase.Tables.Add(New aaUTFAttributeCalsavoDataTable(ds.Tables("aaUTFAttributeCalsavo")))
				End If
				If (Not (ds.Tables("aaUTFAttributeCodeCalsavo")) Is Nothing) Then
					MyBase.Tables.Add(New aaUTFAttributeCodeCalsavoDataTable(ds.Tables("aaUTFAttributeCodeCalsavo")))
				End If
				If (Not (ds.Tables("aaUTFRSPCalsavo")) Is Nothing) Then
					MyBase.Tables.Add(New aaUTFRSPCalsavoDataTable(ds.Tables("aaUTFRSPCalsavo")))
				End If
				If (Not (ds.Tables("sp_UTFGetStockPrice")) Is Nothing) Then
					MyBase.Tables.Add(New sp_UTFGetStockPriceDataTable(ds.Tables("sp_UTFGetStockPrice")))
				End If
				If (Not (ds.Tables("BoUTFUnitPricesTrn")) Is Nothing) Then
					MyBase.Tables.Add(New BoUTFUnitPricesTrnDataTable(ds.Tables("BoUTFUnitPricesTrn")))
				End If
				If (Not (ds.Tables("sp_UTFGetEditnReversalView")) Is Nothing) Then
					MyBase.Tables.Add(New sp_UTFGetEditnReversalViewDataTable(ds.Tables("sp_UTFGetEditnReversalView")))
				End If
				If (Not (ds.Tables("spSimulateIncomeDistribution")) Is Nothing) Then
					MyBase.Tables.Add(New spSimulateIncomeDistributionDataTable(ds.Tables("spSimulateIncomeDistribution")))
				End If
				If (Not (ds.Tables("spUTFMatchingProcess")) Is Nothing) Then
					MyBase.Tables.Add(New spUTFMatchingProcessDataTable(ds.Tables("spUTFMatchingProcess")))
				End If
				If (Not (ds.Tables("spUTFMatchingProcessEdit")) Is Nothing) Then
					MyBase.Tables.Add(New spUTFMatchingProcessEditDataTable(ds.Tables("spUTFMatchingProcessEdit")))
				End If
				If (Not (ds.Tables("spUTFUpdateInterSwitchInValue")) Is Nothing) Then
					MyBase.Tables.Add(New spUTFUpdateInterSwitchInValueDataTable(ds.Tables("spUTFUpdateInterSwitchInValue")))
				End If
				If (Not (ds.Tables("TrnImportFile")) Is Nothing) Then
					MyBase.Tables.Add(New TrnImportFileDataTable(ds.Tables("TrnImportFile")))
				End If
				If (Not (ds.Tables("TrnClientBank")) Is Nothing) Then
					MyBase.Tables.Add(New TrnClientBankDataTable(ds.Tables("TrnClientBank")))
				End If
				If (Not (ds.Tables("TrnImportFileMap")) Is Nothing) Then
					MyBase.Tables.Add(New TrnImportFileMapDataTable(ds.Tables("TrnImportFileMap")))
				End If
				If (Not (ds.Tables("TrnMessage")) Is Nothing) Then
					MyBase.Tables.Add(New TrnMessageDataTable(ds.Tables("TrnMessage")))
				End If
				If (Not (ds.Tables("TempVVMapping")) Is Nothing) Then
					MyBase.Tables.Add(New TempVVMappingDataTable(ds.Tables("TempVVMapping")))
				End If
				If (Not (ds.Tables("aaUTFCorporateEvent")) Is Nothing) Then
					MyBase.Tables.Add(New aaUTFCorporateEventDataTable(ds.Tables("aaUTFCorporateEvent")))
				End If
				If (Not (ds.Tables("paaUTFCorporateEventSelectStatus")) Is Nothing) Then
					MyBase.Tables.Add(New paaUTFCorporateEventSelectStatusDataTable(ds.Tables("paaUTFCorporateEventSelectStatus")))
				End If
				If (Not (ds.Tables("sp_GetDataAfterUTFCorpEvent")) Is Nothing) Then
					MyBase.Tables.Add(New sp_GetDataAfterUTFCorpEventDataTable(ds.Tables("sp_GetDataAfterUTFCorpEvent")))
				End If
				If (Not (ds.Tables("TrnRSP")) Is Nothing) Then
					MyBase.Tables.Add(New TrnRSPDataTable(ds.Tables("TrnRSP")))
				End If
				If (Not (ds.Tables("aaUTFComCategoryCalsavo")) Is Nothing) Then
					MyBase.Tables.Add(New aaUTFComCategoryCalsavoDataTable(ds.Tables("aaUTFComCategoryCalsavo")))
				End If
				If (Not (ds.Tables("spUTFFoListing")) Is Nothing) Then
					MyBase.Tables.Add(New spUTFFoListingDataTable(ds.Tables("spUTFFoListing")))
				End If
				If (Not (ds.Tables("aaUTFRSPOrderHst")) Is Nothing) Then
					MyBase.Tables.Add(New aaUTFRSPOrderHstDataTable(ds.Tables("aaUTFRSPOrderHst")))
				End If
				If (Not (ds.Tables("FoUTFPositionTrn")) Is Nothing) Then
					MyBase.Tables.Add(New FoUTFPositionTrnDataTable(ds.Tables("FoUTFPositionTrn")))
				End If
				If (Not (ds.Tables("FoUTFPositionTrnHst")) Is Nothing) Then
					MyBase.Tables.Add(New FoUTFPositionTrnHstDataTable(ds.Tables("FoUTFPositionTrnHst")))
				End If
				If (Not (ds.Tables("spGetIncDistributionUnit")) Is Nothing) Then
					MyBase.Tables.Add(New spGetIncDistributionUnitDataTable(ds.Tables("spGetIncDistributionUnit")))
				End If
				If (Not (ds.Tables("sp_UTFGetInterSwitchEditing")) Is Nothing) Then
					MyBase.Tables.Add(New sp_UTFGetInterSwitchEditingDataTable(ds.Tables("sp_UTFGetInterSwitchEditing")))
				End If
				If (Not (ds.Tables("sp_UTFGetInterSwitchView")) Is Nothing) Then
					MyBase.Tables.Add(New sp_UTFGetInterSwitchViewDataTable(ds.Tables("sp_UTFGetInterSwitchView")))
				End If
				If (Not (ds.Tables("sp_UTFGetOrderDetails")) Is Nothing) Then
					MyBase.Tables.Add(New sp_UTFGetOrderDetailsDataTable(ds.Tables("sp_UTFGetOrderDetails")))
				End If
				If (Not (ds.Tables("pGetFoUTFTranApprovalByTradeDate")) Is Nothing) Then
					MyBase.Tables.Add(New pGetFoUTFTranApprovalByTradeDateDataTable(ds.Tables("pGetFoUTFTranApprovalByTradeDate")))
				End If
				If (Not (ds.Tables("aaUTFIncomeDistEvent")) Is Nothing) Then
					MyBase.Tables.Add(New aaUTFIncomeDistEventDataTable(ds.Tables("aaUTFIncomeDistEvent")))
				End If
				If (Not (ds.Tables("aaUTFRSPOrderHstArch")) Is Nothing) Then
					MyBase.Tables.Add(New aaUTFRSPOrderHstArchDataTable(ds.Tables("aaUTFRSPOrderHstArch")))
				End If
				If (Not (ds.Tables("sp_GetUTFOrderByFundHouseNTradeDt")) Is Nothing) Then
					MyBase.Tables.Add(New sp_GetUTFOrderByFundHouseNTradeDtDataTable(ds.Tables("sp_GetUTFOrderByFundHouseNTradeDt")))
				End If
				If (Not (ds.Tables("pFoUTFPositionTrnCheckUTFTrnIDStatus")) Is Nothing) Then
					MyBase.Tables.Add(New pFoUTFPositionTrnCheckUTFTrnIDStatusDataTable(ds.Tables("pFoUTFPositionTrnCheckUTFTrnIDStatus")))
				End If
				If (Not (ds.Tables("fn_GetUTFFloatPrice")) Is Nothing) Then
					MyBase.Tables.Add(New fn_GetUTFFloatPriceDataTable(ds.Tables("fn_GetUTFFloatPrice")))
				End If
				If (Not (ds.Tables("BoUTFDistTrn")) Is Nothing) Then
					MyBase.Tables.Add(New BoUTFDistTrnDataTable(ds.Tables("BoUTFDistTrn")))
				End If
				If (Not (ds.Tables("fn_UTFSetProcessAccDate")) Is Nothing) Then
					MyBase.Tables.Add(New fn_UTFSetProcessAccDateDataTable(ds.Tables("fn_UTFSetProcessAccDate")))
				End If
				If (Not (ds.Tables("tmpUTFDailyIncomeDistTrn")) Is Nothing) Then
					MyBase.Tables.Add(New tmpUTFDailyIncomeDistTrnDataTable(ds.Tables("tmpUTFDailyIncomeDistTrn")))
				End If
				If (Not (ds.Tables("spGenDailyIncomeDistTrn")) Is Nothing) Then
					MyBase.Tables.Add(New spGenDailyIncomeDistTrnDataTable(ds.Tables("spGenDailyIncomeDistTrn")))
				End If
				If (Not (ds.Tables("spUTFMatchingProcessRetail")) Is Nothing) Then
					MyBase.Tables.Add(New spUTFMatchingProcessRetailDataTable(ds.Tables("spUTFMatchingProcessRetail")))
				End If
				If (Not (ds.Tables("aaUTFSecurityPdf")) Is Nothing) Then
					MyBase.Tables.Add(New aaUTFSecurityPdfDataTable(ds.Tables("aaUTFSecurityPdf")))
				End If
				If (Not (ds.Tables("sp_GetCommisionChargesRate")) Is Nothing) Then
					MyBase.Tables.Add(New sp_GetCommisionChargesRateDataTable(ds.Tables("sp_GetCommisionChargesRate")))
				End If
				If (Not (ds.Tables("tmpUTFDailyIncomeWithFundName")) Is Nothing) Then
					MyBase.Tables.Add(New tmpUTFDailyIncomeWithFundNameDataTable(ds.Tables("tmpUTFDailyIncomeWithFundName")))
				End If
				If (Not (ds.Tables("sp_tmpUTFDailyIncomeDistTrnGetData")) Is Nothing) Then
					MyBase.Tables.Add(New sp_tmpUTFDailyIncomeDistTrnGetDataDataTable(ds.Tables("sp_tmpUTFDailyIncomeDistTrnGetData")))
				End If
				' The key here is "FoUTFLoadDataOrder", while the typed class is
				' FoUTFLoaddataorderDataTable, so this branch depends on the schema spelling of
				' the name, not on the class name.
				If (Not (ds.Tables("FoUTFLoadDataOrder")) Is Nothing) Then
					MyBase.Tables.Add(New FoUTFLoaddataorderDataTable(ds.Tables("FoUTFLoadDataOrder")))
				End If
				' Copies the DataSet-level settings from the parsed schema before merging, so
				' Merge and later row loading run with the payload's name, namespace, locale, case
				' sensitivity and constraint enforcement.
				Me.DataSetName = ds.DataSetName
				Me.Prefix = ds.Prefix
				Me.Namespace = ds.Namespace
				Me.Locale = ds.Locale
				Me.CaseSensitive = ds.CaseSensitive
				Me.EnforceConstraints = ds.EnforceConstraints
				' Merging the schema-only DataSet with MissingSchemaAction.Add brings in any table
				' or relation not already added above as a plain DataTable. With preserveChanges
				' False, incoming definitions take precedence. For example, a schema table named
				' "Extra" arrives here untyped.
				Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
				' InitVars is called only after every table and relation exists, because it runs
				' against the finished Tables collection.
				Me.InitVars
			Else
				' Without an included schema, the stored schema string is read straight into this
				' instance instead of being rebuilt as typed tables from a scratch copy.
				Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
			End If
			' GetSerializationData loads the serialized rows into the tables, so it must come
			' after the schema has been rebuilt by either branch above; rows for tables that are
			' not defined yet would have nowhere to go.
			Me.GetSerializationData(info, context)
			' The handlers are attached last so that adding tables, merging and reading the schema
			' during restore do not raise SchemaChanged.
			Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
			AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
			' Me.Relations and MyBase.Relations refer to the same collection, so the relations
			' handler matches the one set in the binary branch.
			AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
		End Sub
		
		''' <summary>
		''' Browsable(False) hides the table from the property grid, and
		''' DesignerSerializationVisibility.Content tells the designer serializer to write out the
		''' table's contents instead of assigning the property, which is read-only.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
		 System.ComponentModel.Browsable(false),  _
		 System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
		Public ReadOnly Property pFoUTFSwitchTrn() As pFoUTFSwitchTrnDataTable
			Get
				' Returns the backing field as it stands, with no lazy creation, so the result is
				' Nothing until the field has been assigned.
				Return Me.tablepFoUTFSwitchTrn
			End Get
		End Property
		
		''' <summary>
		''' Exposes the typed table registered under "sp_UTFGetCurrentUnitnValueForRedeemption",
		''' with the same designer visibility settings as the other table properties.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
		 System.ComponentModel.Browsable(false),  _
		 System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
		Public ReadOnly Property sp_UTFGetCurrentUnitnValueForRedeemption() As sp_UTFGetCurrentUnitnValueForRedeemptionDataTable
			Get
				' Hands back the shared instance; rows added through it are rows of this DataSet
				' and travel with it when it is serialized.
				Return Me.tablesp_UTFGetCurrentUnitnValueForRedeemption
			End Get
		End Property
		
		''' <summary>
		''' Read-only because the table's identity is fixed by the DataSet; callers change its rows,
		''' not the reference.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
		 System.ComponentModel.Browsable(false),  _
		 System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
		Public ReadOnly Property pGetUTFSetDate() As pGetUTFSetDateDataTable
			Get
				' Returns the pGetUTFSetDate field directly, so any table found under that name
				' during deserialization is what callers see, provided the field has been set from
				' it.
				Return Me.tablepGetUTFSetDate
			End Get
		End Property
		
		''' <summary>
		''' Exposes the sp_GetUnitTransferByDateNGroupID table, which the XML rebuild path restores
		''' only when its name appears in the stored schema.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
		 System.ComponentModel.Browsable(false),  _
		 System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
		Public ReadOnly Property sp_GetUnitTransferByDateNGroupID() As sp_GetUnitTransferByDateNGroupIDDataTable
			Get
				' Returns the field unchanged. If the payload lacked this table and nothing
				' assigned the field, callers receive Nothing and must check before reading rows.
				Return Me.tablesp_GetUnitTransferByDateNGroupID
			End Get
		End Property
		
		''' <summary>
		''' Exposes the aaUTFIncomeDistMethodCalsavo table, with the same designer settings that
		''' keep it out of the property grid while letting its contents be serialized.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
		 System.ComponentModel.Browsable(false),  _
		 System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
		Public ReadOnly Property aaUTFIncomeDistMethodCalsavo() As aaUTFIncomeDistMethodCalsavoDataTable
			Get
				' Returns the backing field, which is the same object as the entry stored in
				' Tables under this name whenever the two have been bound together, so edits
				' through either are visible through the other.
				Return Me.tableaaUTFIncomeDistMethodCalsavo
			End Get
		End Property
		
	End Class
	
End Namespace
