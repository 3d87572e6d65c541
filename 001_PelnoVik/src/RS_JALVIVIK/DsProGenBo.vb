' Exposes a strongly typed System.Data.DataSet whose tables are reached through read-only
' properties. Each property returns the typed table instance held in a matching field, instead of
' looking the table up by name in the Tables collection. The class also overrides the DataSet
' hooks for initialization, cloning and designer serialization. InitializeDerivedDataSet wraps
' InitClass in BeginInit/EndInit, and Clone copies the set through the base class, then runs
' InitVars and copies SchemaSerializationMode onto the copy. ShouldSerializeTables and
' ShouldSerializeRelations turn off designer serialization of the untyped collections, and the
' getters create nothing, so typed access depends on the fields already being assigned.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this getter, and GeneratedCode tags it
        ''' as emitted by the TypedDataSetGenerator tool. Browsable(false) keeps it out of the
        ''' property grid, and DesignerSerializationVisibility.Content tells the designer serializer
        ''' to write the object's contents rather than assign the property, which has no setter
        ''' anyway. Every typed table property down to spFOAAATrnProcessRSPBatch carries these same
        ''' four attributes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pvLorvoVexPositionTrnGetFWDTrnList() As pvLorvoVexPositionTrnGetFWDTrnListDataTable
            Get
                ' The field is returned as is, with no null check and no lazy creation. If the
                ' field has not been assigned, the caller gets Nothing. Repeated calls hand back
                ' the same object, so edits made through one reference show through every other.
                Return Me.tablepvLorvoVexPositionTrnGetFWDTrnList
            End Get
        End Property
        
        ''' <summary>
        ''' Naming follows a fixed pattern: the property's type is the property name with DataTable
        ''' appended, and the backing field is the word table followed by the property name. Here
        ''' that gives spFOAAATrnProcessMJDataTable and tablespFOAAATrnProcessMJ. Every table getter
        ''' keeps this pattern except _SELDALIX_GenerateEODTrialBalance, whose field name differs.
        ''' </summary>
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
                ' The property has no setter, so callers can fill, clear or edit the returned
                ' table but cannot swap in another instance. Only assigning the field itself
                ' changes which object this property returns.
                Return Me.tablespXenosFWDMaturityRecon
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoAAAPHMTempTrn() As BoAAAPHMTempTrnDataTable
            Get
                ' The getter is a plain field read with no work behind it, so calling it
                ' repeatedly, for example inside a row loop, costs no more than holding the result
                ' in a local.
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
                ' None of these getters ties one table to another. Each returns its own field
                ' independently, and any link between tables lives in the Relations collection,
                ' not here.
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
        
        ''' <summary>
        ''' The leading underscore is part of the identifier, so callers write ds._RadarAuditTrn.
        ''' The field keeps that underscore after the table prefix, which makes it
        ''' table_RadarAuditTrn, in line with the usual pattern.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _RadarAuditTrn() As _RadarAuditTrnDataTable
            Get
                Return Me.table_RadarAuditTrn
            End Get
        End Property
        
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
        
        ''' <summary>
        ''' This long name is also the stem of the table type and of the field. Renaming the
        ''' property therefore means renaming the type and the field together, or the getter stops
        ''' compiling.
        ''' </summary>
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _SELDALIX_GenerateEODTrialBalance() As _SELDALIX_GenerateEODTrialBalanceDataTable
            Get
                ' Unlike every other getter, the backing field puts the underscore before the word
                ' table instead of keeping the property's leading underscore after it. A search
                ' for table_SELDALIX_GenerateEODTrialBalance finds nothing; the field is
                ' _tableSELDALIX_GenerateEODTrialBalance.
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
        Public ReadOnly Property SELDALIX_GenerateEODManualJournal() As SELDALIX_GenerateEODManualJournalDataTable
            Get
                Return Me.tableSELDALIX_GenerateEODManualJournal
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SELDALIX_GenerateEODSettlement() As SELDALIX_GenerateEODSettlementDataTable
            Get
                Return Me.tableSELDALIX_GenerateEODSettlement
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spFOAAATrnProcessRSP() As spFOAAATrnProcessRSPDataTable
            Get
                Return Me.tablespFOAAATrnProcessRSP
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spFOAAATrnProcessRSPBatch() As spFOAAATrnProcessRSPBatchDataTable
            Get
                ' A new table getter should keep the same shape: the same four attributes, a
                ' ReadOnly property typed as the table class, and a Get that only reads the
                ' matching field.
                Return Me.tablespFOAAATrnProcessRSPBatch
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike the table getters, this property is browsable and marked Visible, so it shows in
        ''' the property grid and the designer writes its value as a plain assignment. The base
        ''' DataSet reads SchemaSerializationMode during binary serialization to decide whether the
        ''' schema travels with the data.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
            Get
                ' The getter reads the private field that the setter below writes. That same field
                ' is what Clone copies to the new instance.
                Return Me._schemaSerializationMode
            End Get
            Set
                ' The value is stored unchanged, with no validation, notification or side effect.
                ' It takes effect only the next time the set is serialized.
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows hides DataSet.Tables only so that DesignerSerializationVisibility.Hidden can be
        ''' attached. The getter returns the base collection unchanged, so code that holds the
        ''' object as a plain DataSet reaches the same collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        ''' <summary>
        ''' Relations gets the same treatment as Tables. Adding or removing a relation through this
        ''' property changes the base collection directly, because no wrapper or copy sits in
        ''' between.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' This overrides the DataSet hook for building a derived set's schema. The whole body is
        ''' InitClass bracketed by BeginInit and EndInit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            ' BeginInit marks the set as initializing so that work needing the full schema can
            ' wait, and EndInit completes that deferred work. InitClass must therefore stay
            ' between the two calls; moving it after EndInit would leave its additions outside the
            ' initialization bracket.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataSet
            ' DataSet.Clone creates a new instance of the runtime type and copies the schema but
            ' no rows, which is why the cast back to DsProGenBo succeeds and why the clone starts
            ' empty.
            Dim cln As DsProGenBo = CType(MyBase.Clone,DsProGenBo)
            ' InitVars runs on the copy, not on Me, so its per-instance setup targets the clone's
            ' own tables and the source set is left untouched.
            cln.InitVars
            ' The mode is copied explicitly so the clone serializes its schema the same way as the
            ' source. For example, a source set to ExcludeSchema yields a clone that also excludes
            ' it.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' Returning False stops the designer's code serializer from writing the Tables
            ' collection. Table content is reached through the typed properties above, which are
            ' marked Content.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            ' Relations are likewise kept out of designer serialization. Together with the Hidden
            ' attribute on the shadowed Relations property, the designer writes no relation code
            ' through this class.
            Return false
        End Function
        
    End Class
    
End Namespace
