' Declares row-change handler delegates and event-argument classes nested in the typed DataSet
' DsProUTFFo, plus message-contract classes for two System.ServiceModel operations. Each
' event-argument class stores one typed row and a DataRowAction value. A delegate of the matching
' name hands that object to its handler together with the sender. The request classes carry string
' parameters inside a wrapped message body whose element order is fixed by the Order values. The
' response class returns a typed aaUTFRSPCalsavo data table. Option Strict Off permits implicit
' narrowing conversions and late binding everywhere in the file.
Option Strict Off
Option Explicit On

Imports System.ServiceModel

Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' A handler of this type receives the object that raised the change as sender and a
        ''' tmpUTFDailyIncomeWithFundNameRowChangeEvent as e, whose Row and Action tell it which row
        ''' changed and how.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub tmpUTFDailyIncomeWithFundNameRowChangeEventHandler(ByVal sender As Object, ByVal e As tmpUTFDailyIncomeWithFundNameRowChangeEvent)
        
        ''' <summary>
        ''' Uses the same sender-plus-arguments shape as the delegate above but takes the
        ''' sp_tmpUTFDailyIncomeDistTrnGetData argument class. A handler written for one table's
        ''' argument type cannot be attached where another table's type is expected, because the two
        ''' argument classes are unrelated.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_tmpUTFDailyIncomeDistTrnGetDataRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_tmpUTFDailyIncomeDistTrnGetDataRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for FoUTFLoaddataorder row changes. The second parameter is the matching
        ''' argument class declared further down in this file.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoUTFLoaddataorderRowChangeEventHandler(ByVal sender As Object, ByVal e As FoUTFLoaddataorderRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for spUpdateUTFOrderIDByTrnID row changes. Its argument class is declared
        ''' below with the same Row and Action pair as the others.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUpdateUTFOrderIDByTrnIDRowChangeEventHandler(ByVal sender As Object, ByVal e As spUpdateUTFOrderIDByTrnIDRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for spUTFMatchingProcess rows. It is kept separate from the Edit and Retail
        ''' variants declared later, so each of the three row types has its own event signature.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUTFMatchingProcessRowChangeEventHandler(ByVal sender As Object, ByVal e As spUTFMatchingProcessRowChangeEvent)
        
        ''' <summary>
        ''' This delegate and those after it use GeneratedCode rather than GeneratedCodeAttribute.
        ''' Visual Basic lets the Attribute suffix be left off, so both spellings apply the same
        ''' attribute.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAUPricingInputTrnPerfEqualRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAUPricingInputTrnPerfEqualRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for BoAAAUPricingInputTrn rows. It is distinct from the PerfEqual and
        ''' SettleDate delegates beside it even though all three names share a prefix.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAUPricingInputTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAUPricingInputTrnRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAUPricingInputTrnSettleDateRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAUPricingInputTrnSettleDateRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for BoAAAUPricingTrn rows, with the usual sender and typed argument pair.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAUPricingTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAUPricingTrnRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoUTFDistTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoUTFDistTrnRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoUTFProcessGrpCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As BoUTFProcessGrpCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoUTFProcessSequenceCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As BoUTFProcessSequenceCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for BoUTFUnitPricesTrn rows.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoUTFUnitPricesTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoUTFUnitPricesTrnRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoUTFPositionTrnHstRowChangeEventHandler(ByVal sender As Object, ByVal e As FoUTFPositionTrnHstRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for FoUTFPositionTrn rows. The history table just above has its own
        ''' separate delegate, so a handler for one cannot be attached to the other without a
        ''' conversion.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoUTFPositionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoUTFPositionTrnRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for TempVVMapping rows.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TempVVMappingRowChangeEventHandler(ByVal sender As Object, ByVal e As TempVVMappingRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TrnClientBankRowChangeEventHandler(ByVal sender As Object, ByVal e As TrnClientBankRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TrnImportFileMapRowChangeEventHandler(ByVal sender As Object, ByVal e As TrnImportFileMapRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for TrnImportFile rows. It is kept apart from the TrnImportFileMap delegate
        ''' declared immediately before it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TrnImportFileRowChangeEventHandler(ByVal sender As Object, ByVal e As TrnImportFileRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TrnMessageRowChangeEventHandler(ByVal sender As Object, ByVal e As TrnMessageRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TrnRSPRowChangeEventHandler(ByVal sender As Object, ByVal e As TrnRSPRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub UTFEntryViewRowChangeEventHandler(ByVal sender As Object, ByVal e As UTFEntryViewRowChangeEvent)
        
        ''' <summary>
        ''' The name begins with an underscore, which Visual Basic accepts in an identifier when
        ''' another character follows. The matching argument class is _SettingRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _SettingRowChangeEventHandler(ByVal sender As Object, ByVal e As _SettingRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOFundCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOFundCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFAttributeCodeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFAttributeCodeCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFAttributeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFAttributeCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFComCategoryCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFComCategoryCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFCorporateEventRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFCorporateEventRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFIncomeDistEventRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFIncomeDistEventRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFIncomeDistMethodCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFIncomeDistMethodCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for the archive variant of the aaUTFRSPOrderHst rows. The non-archive table
        ''' gets the next delegate.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFRSPOrderHstArchRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFRSPOrderHstArchRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFRSPOrderHstRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFRSPOrderHstRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for aaUTFRSPCalsavo rows. This is the same row family whose data table is
        ''' returned by the GetRSPByFundCodeNPayRefNo response message below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFRSPCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFRSPCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFSecurityPdfRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFSecurityPdfRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFTransactionLimitCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFTransactionLimitCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for fn_GetUTFFloatPrice rows. It follows the same sender and argument
        ''' pattern as every other delegate in this class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub fn_GetUTFFloatPriceRowChangeEventHandler(ByVal sender As Object, ByVal e As fn_GetUTFFloatPriceRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub fn_UTFSetProcessAccDateRowChangeEventHandler(ByVal sender As Object, ByVal e As fn_UTFSetProcessAccDateRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexPositionMstHstSelectUTFCurCorpRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionMstHstSelectUTFCurCorpRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pFoUTFPositionTrnCheckUTFTrnIDStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As pFoUTFPositionTrnCheckUTFTrnIDStatusRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pFoUTFSwitchTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As pFoUTFSwitchTrnRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pGetCrCnSumbyValueDateRowChangeEventHandler(ByVal sender As Object, ByVal e As pGetCrCnSumbyValueDateRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pGetFoUTFTranApprovalByTradeDateRowChangeEventHandler(ByVal sender As Object, ByVal e As pGetFoUTFTranApprovalByTradeDateRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pGetUTFSetDateRowChangeEventHandler(ByVal sender As Object, ByVal e As pGetUTFSetDateRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaUTFCorporateEventSelectStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As paaUTFCorporateEventSelectStatusRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for spAutoCreateMaturedFundOPOrder rows.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spAutoCreateMaturedFundOPOrderRowChangeEventHandler(ByVal sender As Object, ByVal e As spAutoCreateMaturedFundOPOrderRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spEODUpdateReInvUnitRowChangeEventHandler(ByVal sender As Object, ByVal e As spEODUpdateReInvUnitRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGenDailyIncomeDistTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As spGenDailyIncomeDistTrnRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGenIncomeDistributionRowChangeEventHandler(ByVal sender As Object, ByVal e As spGenIncomeDistributionRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetIncDistributionUnitRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetIncDistributionUnitRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spIncomeDistAccUnitsDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As spIncomeDistAccUnitsDetailsRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spResetIncomeDistributionRowChangeEventHandler(ByVal sender As Object, ByVal e As spResetIncomeDistributionRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for spSimulateIncomeDistribution rows. It sits alongside the Gen and Reset
        ''' income-distribution delegates, each with its own argument class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spSimulateIncomeDistributionRowChangeEventHandler(ByVal sender As Object, ByVal e As spSimulateIncomeDistributionRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUTFExecuteModuleRowChangeEventHandler(ByVal sender As Object, ByVal e As spUTFExecuteModuleRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUTFFoListingRowChangeEventHandler(ByVal sender As Object, ByVal e As spUTFFoListingRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUTFMatchingProcessEditRowChangeEventHandler(ByVal sender As Object, ByVal e As spUTFMatchingProcessEditRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUTFMatchingProcessRetailRowChangeEventHandler(ByVal sender As Object, ByVal e As spUTFMatchingProcessRetailRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUTFTrnProcessRowChangeEventHandler(ByVal sender As Object, ByVal e As spUTFTrnProcessRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUTFUpdateInterSwitchInValueRowChangeEventHandler(ByVal sender As Object, ByVal e As spUTFUpdateInterSwitchInValueRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for sp_CheckUTFFOPos rows.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_CheckUTFFOPosRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_CheckUTFFOPosRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetCommisionChargesRateRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetCommisionChargesRateRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetDataAfterUTFCorpEventRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetDataAfterUTFCorpEventRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetUTFOrderByFundHouseNTradeDtRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetUTFOrderByFundHouseNTradeDtRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetUnitTransferByDateNGroupIDRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetUnitTransferByDateNGroupIDRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UTFCoolingOffRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UTFCoolingOffRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for sp_UTFGetCurrentUnitnValueForRedeemption rows. The spelling in the name
        ''' is kept as it stands because callers bind to it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UTFGetCurrentUnitnValueForRedeemptionRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UTFGetCurrentUnitnValueForRedeemptionRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UTFGetEditnReversalViewRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UTFGetEditnReversalViewRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UTFGetInterSwitchEditingRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UTFGetInterSwitchEditingRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UTFGetInterSwitchViewRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UTFGetInterSwitchViewRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UTFGetOrderDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UTFGetOrderDetailsRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UTFGetStockPriceRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UTFGetStockPriceRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for tmpUTFDailyIncomeDistTrn rows. It is the last delegate before the
        ''' argument classes begin.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub tmpUTFDailyIncomeDistTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As tmpUTFDailyIncomeDistTrnRowChangeEvent)
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class tmpUTFDailyIncomeWithFundNameRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the row the change applies to. It is assigned only in the constructor and read
            ''' back only through Row, so the arguments never switch to another row after being
            ''' handed to a handler.
            ''' </summary>
            Private eventRow As tmpUTFDailyIncomeWithFundNameRow
            
            ''' <summary>
            ''' Holds the kind of change as a DataRowAction. That enumeration also includes Commit,
            ''' Rollback and Nothing besides Add, Change and Delete, so a handler that cares only
            ''' about edits should test this value rather than assume every event is a modification.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores both arguments without validation. A Nothing row is accepted and later
            ''' returned unchanged by Row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As tmpUTFDailyIncomeWithFundNameRow, ByVal action As Global.System.Data.DataRowAction)
                ' Runs the EventArgs base constructor first. EventArgs keeps no state of its own,
                ' so the two assignments that follow are the only data this object carries.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the stored row and has no setter, so the arguments object stays read-only
            ''' for every handler that receives it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As tmpUTFDailyIncomeWithFundNameRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' A handler usually checks this value before reading column values from Row. After a
            ''' Delete, reading the row's current version throws, and only the original version can
            ''' still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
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
            ''' Holds the typed sp_tmpUTFDailyIncomeDistTrnGetData row for the event. It is set once
            ''' by the constructor.
            ''' </summary>
            Private eventRow As sp_tmpUTFDailyIncomeDistTrnGetDataRow
            
            ''' <summary>
            ''' Holds the DataRowAction that caused the event to be raised for the row above.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Copies the row and action into the private fields. No checks are made, so whatever
            ''' the raiser passes is what handlers see.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_tmpUTFDailyIncomeDistTrnGetDataRow, ByVal action As Global.System.Data.DataRowAction)
                ' Base EventArgs construction. Nothing in this class depends on it beyond normal
                ' object setup.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Read-only access to the row. Handlers cannot replace it, though they can still
            ''' change the row's own column values through the returned reference.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_tmpUTFDailyIncomeDistTrnGetDataRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Read-only access to the action stored at construction time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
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
            ''' Holds the FoUTFLoaddataorder row the event refers to.
            ''' </summary>
            Private eventRow As FoUTFLoaddataorderRow
            
            ''' <summary>
            ''' Holds the action recorded alongside that row.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Constructor with the same shape as every argument class in this file: it takes the
            ''' typed row and the action and keeps both unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As FoUTFLoaddataorderRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the row exactly as passed to the constructor, including Nothing if that is
            ''' what was supplied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As FoUTFLoaddataorderRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the action exactly as passed to the constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spUpdateUTFOrderIDByTrnIDRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the spUpdateUTFOrderIDByTrnID row for this event.
            ''' </summary>
            Private eventRow As spUpdateUTFOrderIDByTrnIDRow
            
            ''' <summary>
            ''' Holds the DataRowAction paired with that row.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores both values. Because the fields are private with getter-only properties, this
            ''' constructor is the only place they are ever set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spUpdateUTFOrderIDByTrnIDRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Getter-only access to the stored row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spUpdateUTFOrderIDByTrnIDRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Getter-only access to the stored action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spUTFMatchingProcessRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the spUTFMatchingProcess row. Its type differs from the Edit and Retail row
            ''' types used by the other matching-process delegates.
            ''' </summary>
            Private eventRow As spUTFMatchingProcessRow
            
            ''' <summary>
            ''' Holds the action describing how that row changed.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Keeps the row and action for later reads through Row and Action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spUTFMatchingProcessRow, ByVal action As Global.System.Data.DataRowAction)
                ' Base EventArgs construction, followed by the two field assignments.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the stored matching-process row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spUTFMatchingProcessRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the stored action. This is the last member of the last argument class in the
            ''' DataSet partial.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
    End Class
    
End Namespace

Namespace RS_DrabeTix
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over this class's members, and EditorBrowsable
    ''' Advanced hides the class from default member lists. Because the message contract is wrapped,
    ''' both body fields are serialized inside a single element named GetRSPByFundCodeNPayRefNo in
    ''' the given wrapper namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRSPByFundCodeNPayRefNo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetRSPByFundCodeNPayRefNoRequest
        
        ''' <summary>
        ''' Order 0 places the fund code first inside the wrapper element, ahead of the payment
        ''' reference at Order 1. Changing either Order value reorders the message body, so the
        ''' service reading it would have to expect the same order. With XmlSerializer formatting,
        ''' IsNullable lets a Nothing value travel as an explicit nil element instead of being left
        ''' out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' Second body member, placed after the fund code. Like the first, it is a public field, so
        ''' callers can set it directly without going through a constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPayRefNo As String
        
        ''' <summary>
        ''' An empty constructor lets a serializer create the object first and then fill the public
        ''' fields one at a time. Both fields stay Nothing until that happens.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor that fills both body fields in one call.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sPayRefNo As String)
            MyBase.New
            ' The parameters have the same names as the fields, so the Me qualifier is what sends
            ' each value to the field. Without it the parameter would be assigned to itself and
            ' the field would stay Nothing.
            Me.v_sFundCode = v_sFundCode
            Me.v_sPayRefNo = v_sPayRefNo
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped response contract whose wrapper element name adds the Response suffix to the
    ''' operation name. It pairs with the request class above, and its single result field is the
    ''' whole body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRSPByFundCodeNPayRefNoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetRSPByFundCodeNPayRefNoResponse
        
        ''' <summary>
        ''' The result is a typed aaUTFRSPCalsavo data table nested in DsProUTFFo, so the rows
        ''' arrive already shaped to that table's columns. With IsNullable set, a Nothing result is
        ''' sent as a nil element rather than an empty table, and callers should check for Nothing
        ''' before reading rows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetRSPByFundCodeNPayRefNoResult As DsProUTFFo.aaUTFRSPCalsavoDataTable
        
        ''' <summary>
        ''' Lets the serializer build an empty response before assigning the result field. Until
        ''' then the result is Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a response around an existing data table. The table reference is stored as given,
        ''' without copying it.
        ''' </summary>
        Public Sub New(ByVal GetRSPByFundCodeNPayRefNoResult As DsProUTFFo.aaUTFRSPCalsavoDataTable)
            MyBase.New
            ' The Me qualifier separates the field from the parameter that has the same name.
            Me.GetRSPByFundCodeNPayRefNoResult = GetRSPByFundCodeNPayRefNoResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped request contract for the GetDataByRSPNo operation. It carries one string inside a
    ''' wrapper element of that name and is hidden from default member lists in the same way as the
    ''' other contracts.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataByRSPNo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDataByRSPNoRequest
        
        ''' <summary>
        ''' The only body member, at Order 0. A Nothing value is sent as a nil element when
        ''' XmlSerializer formatting is in use.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRSPNo As String
        
        ''' <summary>
        ''' Parameterless constructor used when the message is created before its field is assigned.
        ''' The field stays Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor taking the single request value.
        ''' </summary>
        Public Sub New(ByVal v_sRSPNo As String)
            MyBase.New
            ' The Me qualifier is needed because the parameter shares the field's name; without it
            ' the field would never be set.
            Me.v_sRSPNo = v_sRSPNo
        End Sub
    End Class
    
End Namespace
