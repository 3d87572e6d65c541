Option Strict Off
Option Explicit On

Namespace RenvaNor
    
    Partial Public Class DsProUTFFo
        
        ''' <summary>
        ''' Builds the dataset's contents from nothing. It first sets the XML identity and
        ''' serialization options, then creates 70 tables. Each table is stored in its own field and
        ''' then added to the base Tables collection. Both halves of each pair are needed. Without
        ''' the Add, the field would hold a table outside the dataset, which Clear, Merge, WriteXml
        ''' and serialization would then never see. Without the field assignment, the table would be
        ''' reachable only through Tables by name or index.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' DataSetName becomes the root element name when the dataset is written with WriteXml,
            ' and the name of the dataset element in WriteXmlSchema. Renaming it changes the XML
            ' this class produces, and the shape expected when reading that XML back.
            Me.DataSetName = "DsProUTFFo"
            Me.Prefix = ""
            ' This namespace is applied to the dataset's XML elements and becomes the target
            ' namespace of its written schema. Keep it identical wherever XML from this class is
            ' exchanged, or the elements will not line up with these tables.
            Me.Namespace = "http://tempuri.org/DsProUTFFo.xsd"
            ' With EnforceConstraints on, unique and foreign-key constraints are checked as rows
            ' change, and a violation raises ConstraintException. Turning it on for a dataset that
            ' already holds violating rows throws at the moment it is set. Here it is set before
            ' any table exists, so there is nothing to check yet.
            Me.EnforceConstraints = true
            ' IncludeSchema keeps the full table and column schema inside the serialized form of
            ' this typed dataset, so a receiver can rebuild the structure from the payload alone.
            ' ExcludeSchema would shrink the payload but require the receiver to have the same
            ' typed class.
            Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
            ' Creates the first table. Until the Add on the next line it belongs to no dataset,
            ' and its DataSet property is Nothing.
            Me.tablepFoUTFSwitchTrn = New pFoUTFSwitchTrnDataTable()
            ' DataTableCollection.Add attaches the table to this dataset and gives it index 0,
            ' because the collection starts empty. It throws DuplicateNameException if a table
            ' with the same name and namespace is already present, so no two pairs in this method
            ' may produce tables with the same name.
            MyBase.Tables.Add(Me.tablepFoUTFSwitchTrn)
            Me.tablesp_UTFGetCurrentUnitnValueForRedeemption = New sp_UTFGetCurrentUnitnValueForRedeemptionDataTable()
            MyBase.Tables.Add(Me.tablesp_UTFGetCurrentUnitnValueForRedeemption)
            Me.tablepGetUTFSetDate = New pGetUTFSetDateDataTable()
            MyBase.Tables.Add(Me.tablepGetUTFSetDate)
            Me.tablesp_GetUnitTransferByDateNGroupID = New sp_GetUnitTransferByDateNGroupIDDataTable()
            MyBase.Tables.Add(Me.tablesp_GetUnitTransferByDateNGroupID)
            Me.tableaaUTFIncomeDistMethodCalsavo = New aaUTFIncomeDistMethodCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaUTFIncomeDistMethodCalsavo)
            Me.tablespUTFTrnProcess = New spUTFTrnProcessDataTable()
            MyBase.Tables.Add(Me.tablespUTFTrnProcess)
            Me.tableBoUTFProcessSequenceCalsavo = New BoUTFProcessSequenceCalsavoDataTable()
            MyBase.Tables.Add(Me.tableBoUTFProcessSequenceCalsavo)
            Me.tableBoUTFProcessGrpCalsavo = New BoUTFProcessGrpCalsavoDataTable()
            MyBase.Tables.Add(Me.tableBoUTFProcessGrpCalsavo)
            Me.tableaaUTFTransactionLimitCalsavo = New aaUTFTransactionLimitCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaUTFTransactionLimitCalsavo)
            ' UTFEntryView is the tenth table added, so it sits at index 9 of Tables. Inserting a
            ' new pair anywhere above this line shifts it to 10, which is why code outside this
            ' class is steadier looking tables up by name or field than by position.
            Me.tableUTFEntryView = New UTFEntryViewDataTable()
            MyBase.Tables.Add(Me.tableUTFEntryView)
            Me.tablesp_CheckUTFFOPos = New sp_CheckUTFFOPosDataTable()
            MyBase.Tables.Add(Me.tablesp_CheckUTFFOPos)
            Me.tablespGenIncomeDistribution = New spGenIncomeDistributionDataTable()
            MyBase.Tables.Add(Me.tablespGenIncomeDistribution)
            Me.tablespEODUpdateReInvUnit = New spEODUpdateReInvUnitDataTable()
            MyBase.Tables.Add(Me.tablespEODUpdateReInvUnit)
            Me.tablespResetIncomeDistribution = New spResetIncomeDistributionDataTable()
            MyBase.Tables.Add(Me.tablespResetIncomeDistribution)
            Me.tablespIncomeDistAccUnitsDetails = New spIncomeDistAccUnitsDetailsDataTable()
            MyBase.Tables.Add(Me.tablespIncomeDistAccUnitsDetails)
            Me.tablepGetCrCnSumbyValueDate = New pGetCrCnSumbyValueDateDataTable()
            MyBase.Tables.Add(Me.tablepGetCrCnSumbyValueDate)
            Me.tableBoAAAUPricingTrn = New BoAAAUPricingTrnDataTable()
            MyBase.Tables.Add(Me.tableBoAAAUPricingTrn)
            Me.tableBoAAAUPricingInputTrn = New BoAAAUPricingInputTrnDataTable()
            MyBase.Tables.Add(Me.tableBoAAAUPricingInputTrn)
            Me.tableBoAAAUPricingInputTrnSettleDate = New BoAAAUPricingInputTrnSettleDateDataTable()
            MyBase.Tables.Add(Me.tableBoAAAUPricingInputTrnSettleDate)
            Me.tableBoAAAUPricingInputTrnPerfEqual = New BoAAAUPricingInputTrnPerfEqualDataTable()
            MyBase.Tables.Add(Me.tableBoAAAUPricingInputTrnPerfEqual)
            ' The leading underscore belongs to the table's name as written, and its field, row
            ' type and event types carry it the same way. After this Add, Tables.Count is 21:
            ' index 20 is this table.
            Me.table_Setting = New _SettingDataTable()
            MyBase.Tables.Add(Me.table_Setting)
            Me.tableaaDORDAVIOFundCalsavo = New aaDORDAVIOFundCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaDORDAVIOFundCalsavo)
            Me.tablespAutoCreateMaturedFundOPOrder = New spAutoCreateMaturedFundOPOrderDataTable()
            MyBase.Tables.Add(Me.tablespAutoCreateMaturedFundOPOrder)
            Me.tablespUTFExecuteModule = New spUTFExecuteModuleDataTable()
            MyBase.Tables.Add(Me.tablespUTFExecuteModule)
            Me.tablepLorvoVexPositionMstHstSelectUTFCurCorp = New pLorvoVexPositionMstHstSelectUTFCurCorpDataTable()
            MyBase.Tables.Add(Me.tablepLorvoVexPositionMstHstSelectUTFCurCorp)
            Me.tablesp_UTFCoolingOff = New sp_UTFCoolingOffDataTable()
            MyBase.Tables.Add(Me.tablesp_UTFCoolingOff)
            Me.tableaaUTFAttributeCalsavo = New aaUTFAttributeCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaUTFAttributeCalsavo)
            Me.tableaaUTFAttributeCodeCalsavo = New aaUTFAttributeCodeCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaUTFAttributeCodeCalsavo)
            Me.tableaaUTFRSPCalsavo = New aaUTFRSPCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaUTFRSPCalsavo)
            Me.tablesp_UTFGetStockPrice = New sp_UTFGetStockPriceDataTable()
            MyBase.Tables.Add(Me.tablesp_UTFGetStockPrice)
            Me.tableBoUTFUnitPricesTrn = New BoUTFUnitPricesTrnDataTable()
            MyBase.Tables.Add(Me.tableBoUTFUnitPricesTrn)
            Me.tablesp_UTFGetEditnReversalView = New sp_UTFGetEditnReversalViewDataTable()
            MyBase.Tables.Add(Me.tablesp_UTFGetEditnReversalView)
            Me.tablespSimulateIncomeDistribution = New spSimulateIncomeDistributionDataTable()
            MyBase.Tables.Add(Me.tablespSimulateIncomeDistribution)
            Me.tablespUTFMatchingProcess = New spUTFMatchingProcessDataTable()
            MyBase.Tables.Add(Me.tablespUTFMatchingProcess)
            Me.tablespUTFMatchingProcessEdit = New spUTFMatchingProcessEditDataTable()
            MyBase.Tables.Add(Me.tablespUTFMatchingProcessEdit)
            Me.tablespUTFUpdateInterSwitchInValue = New spUTFUpdateInterSwitchInValueDataTable()
            MyBase.Tables.Add(Me.tablespUTFUpdateInterSwitchInValue)
            ' Each table in this method is created fresh on the line before its Add, so none can
            ' already belong to another dataset. That case would make Add throw ArgumentException
            ' if a table were ever handed in from elsewhere.
            Me.tableTrnImportFile = New TrnImportFileDataTable()
            MyBase.Tables.Add(Me.tableTrnImportFile)
            Me.tableTrnClientBank = New TrnClientBankDataTable()
            MyBase.Tables.Add(Me.tableTrnClientBank)
            Me.tableTrnImportFileMap = New TrnImportFileMapDataTable()
            MyBase.Tables.Add(Me.tableTrnImportFileMap)
            Me.tableTrnMessage = New TrnMessageDataTable()
            MyBase.Tables.Add(Me.tableTrnMessage)
            Me.tableTempVVMapping = New TempVVMappingDataTable()
            MyBase.Tables.Add(Me.tableTempVVMapping)
            Me.tableaaUTFCorporateEvent = New aaUTFCorporateEventDataTable()
            MyBase.Tables.Add(Me.tableaaUTFCorporateEvent)
            Me.tablepaaUTFCorporateEventSelectStatus = New paaUTFCorporateEventSelectStatusDataTable()
            MyBase.Tables.Add(Me.tablepaaUTFCorporateEventSelectStatus)
            Me.tablesp_GetDataAfterUTFCorpEvent = New sp_GetDataAfterUTFCorpEventDataTable()
            MyBase.Tables.Add(Me.tablesp_GetDataAfterUTFCorpEvent)
            Me.tableTrnRSP = New TrnRSPDataTable()
            MyBase.Tables.Add(Me.tableTrnRSP)
            Me.tableaaUTFComCategoryCalsavo = New aaUTFComCategoryCalsavoDataTable()
            MyBase.Tables.Add(Me.tableaaUTFComCategoryCalsavo)
            Me.tablespUTFFoListing = New spUTFFoListingDataTable()
            MyBase.Tables.Add(Me.tablespUTFFoListing)
            Me.tableaaUTFRSPOrderHst = New aaUTFRSPOrderHstDataTable()
            MyBase.Tables.Add(Me.tableaaUTFRSPOrderHst)
            ' The sequence has no error handling. If any table constructor or Add throws partway,
            ' every table added before that point stays in Tables, while fields for later tables
            ' remain Nothing. The dataset is then left half built.
            Me.tableFoUTFPositionTrn = New FoUTFPositionTrnDataTable()
            MyBase.Tables.Add(Me.tableFoUTFPositionTrn)
            Me.tableFoUTFPositionTrnHst = New FoUTFPositionTrnHstDataTable()
            MyBase.Tables.Add(Me.tableFoUTFPositionTrnHst)
            Me.tablespGetIncDistributionUnit = New spGetIncDistributionUnitDataTable()
            MyBase.Tables.Add(Me.tablespGetIncDistributionUnit)
            Me.tablesp_UTFGetInterSwitchEditing = New sp_UTFGetInterSwitchEditingDataTable()
            MyBase.Tables.Add(Me.tablesp_UTFGetInterSwitchEditing)
            Me.tablesp_UTFGetInterSwitchView = New sp_UTFGetInterSwitchViewDataTable()
            MyBase.Tables.Add(Me.tablesp_UTFGetInterSwitchView)
            Me.tablesp_UTFGetOrderDetails = New sp_UTFGetOrderDetailsDataTable()
            MyBase.Tables.Add(Me.tablesp_UTFGetOrderDetails)
            Me.tablepGetFoUTFTranApprovalByTradeDate = New pGetFoUTFTranApprovalByTradeDateDataTable()
            MyBase.Tables.Add(Me.tablepGetFoUTFTranApprovalByTradeDate)
            Me.tableaaUTFIncomeDistEvent = New aaUTFIncomeDistEventDataTable()
            MyBase.Tables.Add(Me.tableaaUTFIncomeDistEvent)
            Me.tableaaUTFRSPOrderHstArch = New aaUTFRSPOrderHstArchDataTable()
            MyBase.Tables.Add(Me.tableaaUTFRSPOrderHstArch)
            Me.tablesp_GetUTFOrderByFundHouseNTradeDt = New sp_GetUTFOrderByFundHouseNTradeDtDataTable()
            MyBase.Tables.Add(Me.tablesp_GetUTFOrderByFundHouseNTradeDt)
            Me.tablepFoUTFPositionTrnCheckUTFTrnIDStatus = New pFoUTFPositionTrnCheckUTFTrnIDStatusDataTable()
            MyBase.Tables.Add(Me.tablepFoUTFPositionTrnCheckUTFTrnIDStatus)
            ' fn_GetUTFFloatPrice is added at index 59. The order of these pairs is also the order
            ' in which WriteXml walks the tables when it writes their rows.
            Me.tablefn_GetUTFFloatPrice = New fn_GetUTFFloatPriceDataTable()
            MyBase.Tables.Add(Me.tablefn_GetUTFFloatPrice)
            Me.tableBoUTFDistTrn = New BoUTFDistTrnDataTable()
            MyBase.Tables.Add(Me.tableBoUTFDistTrn)
            Me.tablefn_UTFSetProcessAccDate = New fn_UTFSetProcessAccDateDataTable()
            MyBase.Tables.Add(Me.tablefn_UTFSetProcessAccDate)
            Me.tabletmpUTFDailyIncomeDistTrn = New tmpUTFDailyIncomeDistTrnDataTable()
            MyBase.Tables.Add(Me.tabletmpUTFDailyIncomeDistTrn)
            Me.tablespGenDailyIncomeDistTrn = New spGenDailyIncomeDistTrnDataTable()
            MyBase.Tables.Add(Me.tablespGenDailyIncomeDistTrn)
            Me.tablespUTFMatchingProcessRetail = New spUTFMatchingProcessRetailDataTable()
            MyBase.Tables.Add(Me.tablespUTFMatchingProcessRetail)
            Me.tableaaUTFSecurityPdf = New aaUTFSecurityPdfDataTable()
            MyBase.Tables.Add(Me.tableaaUTFSecurityPdf)
            Me.tablesp_GetCommisionChargesRate = New sp_GetCommisionChargesRateDataTable()
            MyBase.Tables.Add(Me.tablesp_GetCommisionChargesRate)
            Me.tabletmpUTFDailyIncomeWithFundName = New tmpUTFDailyIncomeWithFundNameDataTable()
            MyBase.Tables.Add(Me.tabletmpUTFDailyIncomeWithFundName)
            Me.tablesp_tmpUTFDailyIncomeDistTrnGetData = New sp_tmpUTFDailyIncomeDistTrnGetDataDataTable()
            MyBase.Tables.Add(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData)
            ' FoUTFLoaddataorder is the last table added, at index 69, which brings Tables.Count
            ' to 70. A new table appended after this pair would take index 70 and leave every
            ' existing index unchanged.
            Me.tableFoUTFLoaddataorder = New FoUTFLoaddataorderDataTable()
            MyBase.Tables.Add(Me.tableFoUTFLoaddataorder)
        End Sub
        
        ''' <summary>
        ''' Declares the handler shape for change notices on BoAAAUPricingInputTrn rows. It takes
        ''' the sender and an argument object carrying the row and its DataRowAction. Every delegate
        ''' in this run has this two-parameter shape and differs only in the argument type. A
        ''' handler typed for one table's argument therefore cannot be attached where another
        ''' table's argument type is expected.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAUPricingInputTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAUPricingInputTrnRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAUPricingInputTrnPerfEqualRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAUPricingInputTrnPerfEqualRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAUPricingInputTrnSettleDateRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAUPricingInputTrnSettleDateRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAUPricingTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAUPricingTrnRowChangeEvent)
        
        ''' <summary>
        ''' The argument type named here, BoUTFDistTrnRowChangeEvent, is declared further down in
        ''' this class. Its Row property returns the row already typed as BoUTFDistTrnRow, so a
        ''' handler needs no cast from DataRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoUTFDistTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoUTFDistTrnRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoUTFProcessGrpCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As BoUTFProcessGrpCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoUTFProcessSequenceCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As BoUTFProcessSequenceCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoUTFUnitPricesTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoUTFUnitPricesTrnRowChangeEvent)
        
        ''' <summary>
        ''' VB allows relaxed delegate conversion. A method taking (Object, EventArgs), or no
        ''' parameters at all, can also be attached with AddressOf where this delegate is expected.
        ''' It then cannot read the typed row without casting e.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoUTFLoaddataorderRowChangeEventHandler(ByVal sender As Object, ByVal e As FoUTFLoaddataorderRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoUTFPositionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoUTFPositionTrnRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoUTFPositionTrnHstRowChangeEventHandler(ByVal sender As Object, ByVal e As FoUTFPositionTrnHstRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TempVVMappingRowChangeEventHandler(ByVal sender As Object, ByVal e As TempVVMappingRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TrnClientBankRowChangeEventHandler(ByVal sender As Object, ByVal e As TrnClientBankRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TrnImportFileRowChangeEventHandler(ByVal sender As Object, ByVal e As TrnImportFileRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TrnImportFileMapRowChangeEventHandler(ByVal sender As Object, ByVal e As TrnImportFileMapRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TrnMessageRowChangeEventHandler(ByVal sender As Object, ByVal e As TrnMessageRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TrnRSPRowChangeEventHandler(ByVal sender As Object, ByVal e As TrnRSPRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub UTFEntryViewRowChangeEventHandler(ByVal sender As Object, ByVal e As UTFEntryViewRowChangeEvent)
        
        ''' <summary>
        ''' As with the table field, the underscore is part of the name, so both this delegate and
        ''' its argument class begin with it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _SettingRowChangeEventHandler(ByVal sender As Object, ByVal e As _SettingRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOFundCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOFundCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFAttributeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFAttributeCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFAttributeCodeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFAttributeCodeCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFComCategoryCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFComCategoryCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFCorporateEventRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFCorporateEventRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFIncomeDistEventRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFIncomeDistEventRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFIncomeDistMethodCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFIncomeDistMethodCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFRSPCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFRSPCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFRSPOrderHstRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFRSPOrderHstRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFRSPOrderHstArchRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFRSPOrderHstArchRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFSecurityPdfRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFSecurityPdfRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFTransactionLimitCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFTransactionLimitCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub fn_GetUTFFloatPriceRowChangeEventHandler(ByVal sender As Object, ByVal e As fn_GetUTFFloatPriceRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub fn_UTFSetProcessAccDateRowChangeEventHandler(ByVal sender As Object, ByVal e As fn_UTFSetProcessAccDateRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pFoUTFPositionTrnCheckUTFTrnIDStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As pFoUTFPositionTrnCheckUTFTrnIDStatusRowChangeEvent)
        
        ''' <summary>
        ''' The sender parameter is typed Object, so a handler must cast it to reach the raising
        ''' object. Alternatively, the argument's Row exposes its owning table through
        ''' DataRow.Table, which needs no cast.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pFoUTFSwitchTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As pFoUTFSwitchTrnRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pGetCrCnSumbyValueDateRowChangeEventHandler(ByVal sender As Object, ByVal e As pGetCrCnSumbyValueDateRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pGetFoUTFTranApprovalByTradeDateRowChangeEventHandler(ByVal sender As Object, ByVal e As pGetFoUTFTranApprovalByTradeDateRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pGetUTFSetDateRowChangeEventHandler(ByVal sender As Object, ByVal e As pGetUTFSetDateRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexPositionMstHstSelectUTFCurCorpRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionMstHstSelectUTFCurCorpRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaUTFCorporateEventSelectStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As paaUTFCorporateEventSelectStatusRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spAutoCreateMaturedFundOPOrderRowChangeEventHandler(ByVal sender As Object, ByVal e As spAutoCreateMaturedFundOPOrderRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spEODUpdateReInvUnitRowChangeEventHandler(ByVal sender As Object, ByVal e As spEODUpdateReInvUnitRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGenDailyIncomeDistTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As spGenDailyIncomeDistTrnRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGenIncomeDistributionRowChangeEventHandler(ByVal sender As Object, ByVal e As spGenIncomeDistributionRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetIncDistributionUnitRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetIncDistributionUnitRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spIncomeDistAccUnitsDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As spIncomeDistAccUnitsDetailsRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spResetIncomeDistributionRowChangeEventHandler(ByVal sender As Object, ByVal e As spResetIncomeDistributionRowChangeEvent)
        
        ''' <summary>
        ''' Handlers of this type receive the argument object by reference. Because the argument
        ''' class shown below has no setters, one handler cannot change the row or action that the
        ''' next handler sees.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spSimulateIncomeDistributionRowChangeEventHandler(ByVal sender As Object, ByVal e As spSimulateIncomeDistributionRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUTFExecuteModuleRowChangeEventHandler(ByVal sender As Object, ByVal e As spUTFExecuteModuleRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUTFFoListingRowChangeEventHandler(ByVal sender As Object, ByVal e As spUTFFoListingRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUTFMatchingProcessRowChangeEventHandler(ByVal sender As Object, ByVal e As spUTFMatchingProcessRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUTFMatchingProcessEditRowChangeEventHandler(ByVal sender As Object, ByVal e As spUTFMatchingProcessEditRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUTFMatchingProcessRetailRowChangeEventHandler(ByVal sender As Object, ByVal e As spUTFMatchingProcessRetailRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUTFTrnProcessRowChangeEventHandler(ByVal sender As Object, ByVal e As spUTFTrnProcessRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUTFUpdateInterSwitchInValueRowChangeEventHandler(ByVal sender As Object, ByVal e As spUTFUpdateInterSwitchInValueRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_CheckUTFFOPosRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_CheckUTFFOPosRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetCommisionChargesRateRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetCommisionChargesRateRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetDataAfterUTFCorpEventRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetDataAfterUTFCorpEventRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetUTFOrderByFundHouseNTradeDtRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetUTFOrderByFundHouseNTradeDtRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetUnitTransferByDateNGroupIDRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetUnitTransferByDateNGroupIDRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UTFCoolingOffRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UTFCoolingOffRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UTFGetCurrentUnitnValueForRedeemptionRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UTFGetCurrentUnitnValueForRedeemptionRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UTFGetEditnReversalViewRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UTFGetEditnReversalViewRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UTFGetInterSwitchEditingRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UTFGetInterSwitchEditingRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UTFGetInterSwitchViewRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UTFGetInterSwitchViewRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UTFGetOrderDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UTFGetOrderDetailsRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UTFGetStockPriceRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UTFGetStockPriceRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_tmpUTFDailyIncomeDistTrnGetDataRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_tmpUTFDailyIncomeDistTrnGetDataRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub tmpUTFDailyIncomeDistTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As tmpUTFDailyIncomeDistTrnRowChangeEvent)
        
        ''' <summary>
        ''' The last delegate in the run. Its argument class,
        ''' tmpUTFDailyIncomeWithFundNameRowChangeEvent, is the final class in this file.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub tmpUTFDailyIncomeWithFundNameRowChangeEventHandler(ByVal sender As Object, ByVal e As tmpUTFDailyIncomeWithFundNameRowChangeEvent)
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoUTFDistTrnRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds a reference to the row the event concerns, exactly as passed in. The row
            ''' object remains shared with its table, so later edits to it show through this field.
            ''' </summary>
            Private eventRow As BoUTFDistTrnRow
            
            ''' <summary>
            ''' Records which kind of change happened, as one DataRowAction value such as Add,
            ''' Change, Delete, Commit or Rollback. It is fixed for the event's lifetime.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Captures the row and the action once. Nothing checks row for Nothing, so passing
            ''' Nothing produces an event whose Row returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoUTFDistTrnRow, ByVal action As Global.System.Data.DataRowAction)
                ' EventArgs offers only a parameterless constructor, so the base call takes no
                ' arguments.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As BoUTFDistTrnRow
                Get
                    ' Returns the very instance given to the constructor, not a snapshot. If the
                    ' row is edited after the event is raised, reading this property later shows
                    ' the edited values.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Handlers branch on this value. When it is Delete and the row has reached the
                    ' Deleted state, reading the row's current values raises
                    ' DeletedRowInaccessibleException. The values must be read with
                    ' DataRowVersion.Original instead.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class FoUTFLoaddataorderRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The row reference for this event. Because DataRow is a reference type, the event
            ''' holds the same object the table holds, not a copy.
            ''' </summary>
            Private eventRow As FoUTFLoaddataorderRow
            
            ''' <summary>
            ''' The action value for this event. Together with the row field, it is the whole state
            ''' of the class.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Neither argument is validated. Any value of DataRowAction is accepted, including
            ''' Nothing, which means no change took place.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As FoUTFLoaddataorderRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Both fields are assigned only here. Since neither has any other writer, each
                ' handler attached to the same event reads the same pair.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As FoUTFLoaddataorderRow
                Get
                    ' Typed as FoUTFLoaddataorderRow, so the row's typed members are available
                    ' directly, with no cast from DataRow.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Calling AcceptChanges on a row with pending edits reports Commit here.
                    ' Calling RejectChanges reports Rollback. A handler that only cares about user
                    ' edits can ignore those two values.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaUTFSecurityPdfRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The row reference held for the lifetime of this argument object. It is set in the
            ''' constructor and never reassigned.
            ''' </summary>
            Private eventRow As aaUTFSecurityPdfRow
            
            ''' <summary>
            ''' Holds the DataRowAction describing the change. Read it through Action before
            ''' touching the row, because some actions leave parts of the row unreadable.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' A plain constructor, so code such as a test can build this argument directly with
            ''' any row and action, without a table raising anything.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaUTFSecurityPdfRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Stores the reference without inspecting it. The row may be attached to a table,
                ' detached, or Nothing.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaUTFSecurityPdfRow
                Get
                    ' Returns the stored row. It has no setter, so the only way to point the event
                    ' at a different row is to construct a new argument object.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Add is reported when a new row joins its table, for example through
                    ' Rows.Add. Change is reported after a direct column assignment or an EndEdit
                    ' on a row already in a table. During BeginEdit, the Change report waits until
                    ' EndEdit, rather than arriving once per column.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class fn_UTFSetProcessAccDateRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Reference to the fn_UTFSetProcessAccDate row involved in the change.
            ''' </summary>
            Private eventRow As fn_UTFSetProcessAccDateRow
            
            ''' <summary>
            ''' The kind of change, kept alongside the row. The two values are always supplied
            ''' together through the single constructor.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Sets both fields and does nothing else. There is no validation, no copying and no
            ''' event raising inside the constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As fn_UTFSetProcessAccDateRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' This is a reference assignment: the field and the caller's variable now name the
                ' same row.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As fn_UTFSetProcessAccDateRow
                Get
                    ' Gives handlers the typed row. Its RowState can be checked alongside Action;
                    ' for example, after Add the state is Added until AcceptChanges runs.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' ChangeOriginal and ChangeCurrentAndOriginal appear when rows are loaded
                    ' through DataTable.Load or LoadDataRow with a LoadOption that touches the
                    ' original version. With PreserveChanges the action is ChangeOriginal. With
                    ' OverwriteChanges it is ChangeCurrentAndOriginal.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spGenDailyIncomeDistTrnRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The row the event describes. Changing its columns from a handler changes the row in
            ''' its table directly.
            ''' </summary>
            Private eventRow As spGenDailyIncomeDistTrnRow
            
            ''' <summary>
            ''' The DataRowAction for this event. Nothing is a valid value here and means that no
            ''' change occurred.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Two independent assignments. Their order does not matter, because neither reads the
            ''' other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spGenDailyIncomeDistTrnRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Keeps the row as given. Nothing stops a caller from pairing a row with an action
                ' that does not match its RowState.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spGenDailyIncomeDistTrnRow
                Get
                    ' Read-only accessor for the stored row. Repeated reads return the same
                    ' instance.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' A Delete on a row whose state is still Added removes it outright and leaves
                    ' it Detached, rather than Deleted. A handler therefore cannot assume that
                    ' Delete always means a Deleted RowState.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spUTFMatchingProcessRetailRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Reference to the retail matching row named in the event.
            ''' </summary>
            Private eventRow As spUTFMatchingProcessRetailRow
            
            ''' <summary>
            ''' Kind of change applied to that row, as a DataRowAction.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores both arguments unchanged. The event object has no behaviour beyond carrying
            ''' them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spUTFMatchingProcessRetailRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' The row is kept by reference, so edits made to it by one handler are visible to
                ' every later reader of Row.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spUTFMatchingProcessRetailRow
                Get
                    ' Writing to this row from inside a handler for its own table's change event
                    ' starts a new round of change notices for that row. A handler that edits the
                    ' row needs a guard, or it will keep triggering itself.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the action captured at construction. Later changes to the row do not
                    ' update it, so it can disagree with the row's RowState by the time a handler
                    ' reads it.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_GetCommisionChargesRateRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The commission-rate row the event is about, held by reference.
            ''' </summary>
            Private eventRow As sp_GetCommisionChargesRateRow
            
            ''' <summary>
            ''' The change kind for that row. DataRowAction is an enum, so an unlisted integer cast
            ''' to it would also be stored unchecked.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Accepts any row of the matching type and any action. The caller decides what the
            ''' pair means.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_GetCommisionChargesRateRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Assigns the row. This field and the next are the only state in the class, and
                ' neither changes after this constructor.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_GetCommisionChargesRateRow
                Get
                    ' Returns the typed row. It is Nothing only if Nothing was passed to the
                    ' constructor.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' When this is Delete, values still present in the row are reached with
                    ' DataRowVersion.Original. The Current version is gone once the row is marked
                    ' Deleted.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_tmpUTFDailyIncomeDistTrnGetDataRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Row reference for this event argument, shared with whichever table holds the row.
            ''' </summary>
            Private eventRow As sp_tmpUTFDailyIncomeDistTrnGetDataRow
            
            ''' <summary>
            ''' The DataRowAction passed at construction.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Constructor for this argument class. Nothing in it touches the row's contents; it
            ''' only keeps a reference.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_tmpUTFDailyIncomeDistTrnGetDataRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' The caller's row is stored as is. A detached row, one never added to a table, is
                ' accepted too.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_tmpUTFDailyIncomeDistTrnGetDataRow
                Get
                    ' The row as it stands when this property is read. A Table of Nothing on it
                    ' shows that the row is detached.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' A handler that must react only to committed data can wait for Commit, which
                    ' AcceptChanges reports. Add and Change still describe pending edits at that
                    ' point.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class tmpUTFDailyIncomeDistTrnRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The row reference carried by this event.
            ''' </summary>
            Private eventRow As tmpUTFDailyIncomeDistTrnRow
            
            ''' <summary>
            ''' How the row changed, as a DataRowAction value.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Takes the row and action, and stores them for the two read-only properties that
            ''' follow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As tmpUTFDailyIncomeDistTrnRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Reference copy of the row argument. The row itself is not duplicated.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As tmpUTFDailyIncomeDistTrnRow
                Get
                    ' Exposes the stored row with its typed members. This saves handlers from
                    ' casting e.Row from a plain DataRow.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' A handler for a Change action can compare the row's Current and Original
                    ' versions column by column to find what was edited. This works only while the
                    ' row still has both versions, that is, before AcceptChanges.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class tmpUTFDailyIncomeWithFundNameRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Reference to the row in question. Like the other argument classes, this class owns
            ''' nothing beyond this and the action.
            ''' </summary>
            Private eventRow As tmpUTFDailyIncomeWithFundNameRow
            
            ''' <summary>
            ''' The change kind stored next to the row.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the two arguments. The row is not validated and the action is not
            ''' range-checked.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As tmpUTFDailyIncomeWithFundNameRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' The row reference is kept unchanged, so Row later returns this exact object.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As tmpUTFDailyIncomeWithFundNameRow
                Get
                    ' Returns the stored tmpUTFDailyIncomeWithFundNameRow. There is no setter, so
                    ' the value set by the constructor is final.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the action fixed at construction. Reading it first tells a handler
                    ' whether the row's current values are still readable, because they are not
                    ' after Delete.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
    End Class
End Namespace
