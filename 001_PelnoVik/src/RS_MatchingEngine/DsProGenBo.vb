' Exposes a typed ADO.NET DataSet whose read-only properties return strongly typed DataTable
' instances held in private fields, one per result shape. Callers reach a table through its
' property and then fill or read it, and the getters never create or replace a table: they only
' return the field. The rest of the class governs cloning, schema setup and designer
' serialization. Clone copies the schema and the schema serialization mode, and
' InitializeDerivedDataSet builds the schema through InitClass inside a BeginInit/EndInit pair.
' Tables and Relations are shadowed and hidden from designer serialization, and
' ShouldSerializeTables and ShouldSerializeRelations return False to match.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this getter, and Browsable(False) keeps
        ''' it out of the property grid. DesignerSerializationVisibility.Content tells designer
        ''' serialization to write the table's contents instead of assigning the property, which it
        ''' could not do anyway because there is no setter. Every typed table property in the class
        ''' carries these same four attributes, so a new table property should copy them unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pvLorvoVexPositionTrnGetFWDTrnList() As pvLorvoVexPositionTrnGetFWDTrnListDataTable
            Get
                ' Returns the field as it stands, with no lazy creation and no null check. A
                ' reference taken here stays bound to this instance's table, so after Clone it
                ' still points at the source's table and not the copy's.
                Return Me.tablepvLorvoVexPositionTrnGetFWDTrnList
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spFOAAATrnProcessMJ() As spFOAAATrnProcessMJDataTable
            Get
                Return Me.tablespFOAAATrnProcessMJ
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spXenosFWDMaturityRecon() As spXenosFWDMaturityReconDataTable
            Get
                Return Me.tablespXenosFWDMaturityRecon
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoAAAPHMTempTrn() As BoAAAPHMTempTrnDataTable
            Get
                Return Me.tableBoAAAPHMTempTrn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexNavTwrrHst() As LorvoVexNavTwrrHstDataTable
            Get
                Return Me.tableLorvoVexNavTwrrHst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spUpdateTrnDefLCDNCDMatDate() As spUpdateTrnDefLCDNCDMatDateDataTable
            Get
                Return Me.tablespUpdateTrnDefLCDNCDMatDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_BoHoldingCheck() As sp_BoHoldingCheckDataTable
            Get
                Return Me.tablesp_BoHoldingCheck
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pv_LorvoVexPositionTrnSelectUnSettleTrn() As pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable
            Get
                Return Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spFOAAATrnBatchProcessEQTAvg() As spFOAAATrnBatchProcessEQTAvgDataTable
            Get
                Return Me.tablespFOAAATrnBatchProcessEQTAvg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_BBG_ZALRORENTranCsh() As sp_BBG_ZALRORENTranCshDataTable
            Get
                Return Me.tablesp_BBG_ZALRORENTranCsh
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_CYSATIX_DailyPosition() As sp_CYSATIX_DailyPositionDataTable
            Get
                Return Me.tablesp_CYSATIX_DailyPosition
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_RENNOTIA_DailyTransaction() As sp_RENNOTIA_DailyTransactionDataTable
            Get
                Return Me.tablesp_RENNOTIA_DailyTransaction
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_BBG_ZALRORENTranBndEqtCis() As sp_BBG_ZALRORENTranBndEqtCisDataTable
            Get
                Return Me.tablesp_BBG_ZALRORENTranBndEqtCis
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_BBG_ZALRORENTranCis() As sp_BBG_ZALRORENTranCisDataTable
            Get
                Return Me.tablesp_BBG_ZALRORENTranCis
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _RadarAuditTrn() As _RadarAuditTrnDataTable
            Get
                ' The field name keeps the underscore after "table", unlike the field behind
                ' _SELDALIX_GenerateEODTrialBalance.
                Return Me.table_RadarAuditTrn
            End Get
        End Property
        
        ''' <summary>
        ''' Back to the usual naming, where the field is "table" followed by the property name with
        ''' no extra underscore.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spRollTB() As spRollTBDataTable
            Get
                Return Me.tablespRollTB
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_UpdateRatingStageFrmBPAMStatic() As sp_UpdateRatingStageFrmBPAMStaticDataTable
            Get
                Return Me.tablesp_UpdateRatingStageFrmBPAMStatic
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_UpdateBNDStagePdfHst() As sp_UpdateBNDStagePdfHstDataTable
            Get
                Return Me.tablesp_UpdateBNDStagePdfHst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pvLorvoVexPositionMstHstSelectCurrentGENHolding() As pvLorvoVexPositionMstHstSelectCurrentGENHoldingDataTable
            Get
                Return Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_EodPriceCheckUTF() As sp_EodPriceCheckUTFDataTable
            Get
                Return Me.tablesp_EodPriceCheckUTF
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_ClientViewTrans() As sp_ClientViewTransDataTable
            Get
                Return Me.tablesp_ClientViewTrans
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaServiceView() As aaServiceViewDataTable
            Get
                Return Me.tableaaServiceView
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexPositionTrn() As LorvoVexPositionTrnDataTable
            Get
                Return Me.tableLorvoVexPositionTrn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexPositionMstHst() As LorvoVexPositionMstHstDataTable
            Get
                Return Me.tableLorvoVexPositionMstHst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pGetCurrentEquityHoldingByFIFO() As pGetCurrentEquityHoldingByFIFODataTable
            Get
                Return Me.tablepGetCurrentEquityHoldingByFIFO
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_AccountMovement() As sp_AccountMovementDataTable
            Get
                Return Me.tablesp_AccountMovement
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_AccountViewListing() As sp_AccountViewListingDataTable
            Get
                Return Me.tablesp_AccountViewListing
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_ClientViewListing() As sp_ClientViewListingDataTable
            Get
                Return Me.tablesp_ClientViewListing
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pLorvoVexPositionTrnCountTranByVoucherID() As pLorvoVexPositionTrnCountTranByVoucherIDDataTable
            Get
                Return Me.tablepLorvoVexPositionTrnCountTranByVoucherID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_SELDALIXGenerateTrnClientAvailableHolding() As sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable
            Get
                Return Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_SELDALIXGenerateTrnClientHoldingEOD() As sp_SELDALIXGenerateTrnClientHoldingEODDataTable
            Get
                Return Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDate() As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateDataTable
            Get
                Return Me.tablesp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FENNODEX_AIMS_NAV() As FENNODEX_AIMS_NAVDataTable
            Get
                Return Me.tableFENNODEX_AIMS_NAV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FENNODEX_AIMS_TSCF() As FENNODEX_AIMS_TSCFDataTable
            Get
                Return Me.tableFENNODEX_AIMS_TSCF
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SELDALIX_GetWrapFeeJournalEntries() As SELDALIX_GetWrapFeeJournalEntriesDataTable
            Get
                Return Me.tableSELDALIX_GetWrapFeeJournalEntries
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SELDALIX_GetCNDNJournalEntries() As SELDALIX_GetCNDNJournalEntriesDataTable
            Get
                Return Me.tableSELDALIX_GetCNDNJournalEntries
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SELDALIX_GetCNDNJournalEntries_BankInterest() As SELDALIX_GetCNDNJournalEntries_BankInterestDataTable
            Get
                Return Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FENNODEX_AIMS_CAVC() As FENNODEX_AIMS_CAVCDataTable
            Get
                Return Me.tableFENNODEX_AIMS_CAVC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spRollPendingList() As spRollPendingListDataTable
            Get
                Return Me.tablespRollPendingList
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexMasterExt() As LorvoVexMasterExtDataTable
            Get
                Return Me.tableLorvoVexMasterExt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spFOAAATrnBatchProcessCSH() As spFOAAATrnBatchProcessCSHDataTable
            Get
                Return Me.tablespFOAAATrnBatchProcessCSH
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_CheckPendingSettlement() As sp_CheckPendingSettlementDataTable
            Get
                Return Me.tablesp_CheckPendingSettlement
            End Get
        End Property
        
        ''' <summary>
        ''' Here the underscore comes before "table" in the field name,
        ''' _tableSELDALIX_GenerateEODTrialBalance, which differs from table_RadarAuditTrn. Keep each
        ''' spelling as it stands when searching for or renaming these members.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _SELDALIX_GenerateEODTrialBalance() As _SELDALIX_GenerateEODTrialBalanceDataTable
            Get
                Return Me._tableSELDALIX_GenerateEODTrialBalance
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SELDALIX_GenerateEODTransaction() As SELDALIX_GenerateEODTransactionDataTable
            Get
                Return Me.tableSELDALIX_GenerateEODTransaction
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SELDALIX_GenerateEODHoldingPosition() As SELDALIX_GenerateEODHoldingPositionDataTable
            Get
                Return Me.tableSELDALIX_GenerateEODHoldingPosition
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike the table properties, this one is browsable and serialized as a plain value
        ''' (Visible), so a designer shows the chosen mode and persists it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
            Get
                ' The getter reads this class's own field and never consults the base DataSet.
                ' Anything that must carry the mode over, such as Clone, therefore has to copy it
                ' through this property.
                Return Me._schemaSerializationMode
            End Get
            Set
                ' Stored without any check. Whatever SchemaSerializationMode value is assigned is
                ' what later reads and Clone see.
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows rather than overrides, so a caller holding a plain DataSet reference reaches
        ''' DataSet.Tables directly. Both routes return the same collection because this getter only
        ''' forwards to MyBase. The Hidden visibility keeps designer code from emitting the
        ''' collection, in line with ShouldSerializeTables returning False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As DataTableCollection
            Get
                ' Same object as the base collection, so tables added or removed through either
                ' route show up in both.
                Return MyBase.Tables
            End Get
        End Property
        
        ''' <summary>
        ''' Shadowed and hidden for the same reason as Tables. It forwards to the base collection,
        ''' so relations seen here and through a DataSet reference are identical.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' DataSet hook for a derived set. It builds this set's schema by running InitClass instead
        ''' of relying on a serialized schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            ' BeginInit before InitClass and EndInit after it bracket the schema construction as
            ' one ISupportInitialize batch, and work deferred by BeginInit is applied at EndInit.
            ' Moving InitClass outside the pair, or dropping EndInit, would leave that deferred
            ' work unapplied.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataSet
            ' DataSet.Clone copies the schema but no rows, and it creates the new instance from
            ' the runtime type. That is why the CType to DsProGenBo succeeds here.
            Dim cln As DsProGenBo = CType(MyBase.Clone,DsProGenBo)
            ' InitVars is called on the clone and not on Me, so whatever it sets up is taken from
            ' the clone's own tables.
            cln.InitVars
            ' Copied explicitly because the mode lives in a field of this class. For example, a
            ' source set to ExcludeSchema yields a clone that also reports ExcludeSchema, where
            ' otherwise the clone would report whatever its own field held.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            ' The return type stays DataSet to match the base signature. Callers cast back to
            ' DsProGenBo to use the typed table properties.
            Return cln
        End Function
        
        ''' <summary>
        ''' Tells designer serialization to skip the Tables collection, which matches the Hidden
        ''' attribute on the shadowed Tables property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' Always False, whatever tables the set currently holds.
            Return false
        End Function
        
        ''' <summary>
        ''' Tells designer serialization to skip the Relations collection, mirroring
        ''' ShouldSerializeTables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            ' Always False, even when relations exist, so designer code never writes them out.
            Return false
        End Function
        
    End Class
    
End Namespace
