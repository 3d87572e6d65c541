Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits DataSet
    
    ''' <summary>
    ''' Browsable(False) keeps the table out of the property grid. Content makes the designer
    ''' serialize the table's contents instead of assigning a new reference, which a read-only
    ''' property could not accept anyway. The same attribute set is repeated on every table property
    ''' below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spFOAAATrnProcess() As spFOAAATrnProcessDataTable
        Get
            ' Returns the field exactly as stored, with no lazy creation or null check. Every
            ' table property below follows this same pattern.
            Return Me.tablespFOAAATrnProcess
        End Get
    End Property
    
    ''' <summary>
    ''' Under Just My Code, DebuggerNonUserCode makes the debugger step over this getter, so
    ''' stepping through a caller's line that reads the table does not land inside this Get block.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pvLorvoVexPositionTrnGetFWDTrnList() As pvLorvoVexPositionTrnGetFWDTrnListDataTable
        Get
            ' The declared return type is the nested typed table, named as the property plus
            ' DataTable. Callers therefore get typed rows and columns without casting from a plain
            ' DataTable.
            Return Me.tablepvLorvoVexPositionTrnGetFWDTrnList
        End Get
    End Property
    
    ''' <summary>
    ''' GeneratedCode names the typed DataSet generator as the source of this member. Code analysis
    ''' tools commonly use that marker to leave generated members out of their checks.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spFOAAATrnProcessMJ() As spFOAAATrnProcessMJDataTable
        Get
            ' If the backing field holds Nothing, the getter returns Nothing without complaint. A
            ' caller that goes straight on to .Rows then gets a NullReferenceException at its own
            ' line, not here.
            Return Me.tablespFOAAATrnProcessMJ
        End Get
    End Property
    
    ''' <summary>
    ''' Browsable(false) hides the table only from the design-time property grid. Runtime code reads
    ''' this property the same way as any other public member.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spXenosFWDMaturityRecon() As spXenosFWDMaturityReconDataTable
        Get
            ' Repeated reads on one instance return the same object as long as the field is
            ' unchanged. A caller may keep the reference rather than reading the property each
            ' time.
            Return Me.tablespXenosFWDMaturityRecon
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoAAAPHMTempTrn() As BoAAAPHMTempTrnDataTable
        Get
            ' In this class each getter reads the field named "table" followed by its property
            ' name, here tableBoAAAPHMTempTrn. That pairing is the way to find the backing field
            ' for any table.
            Return Me.tableBoAAAPHMTempTrn
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LorvoVexNavTwrrHst() As LorvoVexNavTwrrHstDataTable
        Get
            ' On a copy made by Clone, this getter reads the copy's own field, which holds
            ' whatever cln.InitVars left there.
            Return Me.tableLorvoVexNavTwrrHst
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spUpdateTrnDefLCDNCDMatDate() As spUpdateTrnDefLCDNCDMatDateDataTable
        Get
            ' With no setter, an assignment such as ds.spUpdateTrnDefLCDNCDMatDate = otherTable
            ' does not compile. Changes go through the returned object, for example by adding or
            ' deleting its rows.
            Return Me.tablespUpdateTrnDefLCDNCDMatDate
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BoHoldingCheck() As sp_BoHoldingCheckDataTable
        Get
            ' Reading the property makes no database call and loads nothing. Whatever rows the
            ' table holds were put there earlier by other code.
            Return Me.tablesp_BoHoldingCheck
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pv_LorvoVexPositionTrnSelectUnSettleTrn() As pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable
        Get
            ' The table is returned by reference. Edits a caller makes to its rows are edits to
            ' this DataSet's data and show up in any later read of this property.
            Return Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spFOAAATrnBatchProcessEQTAvg() As spFOAAATrnBatchProcessEQTAvgDataTable
        Get
            ' The getter has no side effects, so reading it in a loop or from a debugger watch
            ' window leaves the DataSet's state unchanged.
            Return Me.tablespFOAAATrnBatchProcessEQTAvg
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BBG_ZALRORENTranCsh() As sp_BBG_ZALRORENTranCshDataTable
        Get
            ' The property and its return type share one name apart from the DataTable suffix. A
            ' rename must change both, and callers that use the old name stop compiling.
            Return Me.tablesp_BBG_ZALRORENTranCsh
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_CYSATIX_DailyPosition() As sp_CYSATIX_DailyPositionDataTable
        Get
            ' The getter runs the same for an empty table as for a full one. Row count plays no
            ' part in what is returned.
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
            ' Because the field is returned as stored, an Is Nothing test on this property tells
            ' whether a table object is present for this instance.
            Return Me.tablesp_BBG_ZALRORENTranBndEqtCis
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BBG_ZALRORENTranCis() As sp_BBG_ZALRORENTranCisDataTable
        Get
            ' Distinct from sp_BBG_ZALRORENTranBndEqtCis just above, this property has its own
            ' field and its own table type. Rows added to one do not appear in the other through
            ' these getters.
            Return Me.tablesp_BBG_ZALRORENTranCis
        End Get
    End Property
    
    ''' <summary>
    ''' The leading underscore is part of the table's property name, field name and type name alike.
    ''' A rename has to change all three together.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _RadarAuditTrn() As _RadarAuditTrnDataTable
        Get
            ' Visual Basic accepts a leading underscore when a letter follows it, so
            ' _RadarAuditTrn is a legal identifier as written and needs no brackets.
            Return Me.table_RadarAuditTrn
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spRollTB() As spRollTBDataTable
        Get
            ' Callers reach the table through this property or through the Tables collection. This
            ' getter does not go through Tables; it reads the field directly.
            Return Me.tablespRollTB
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_UpdateRatingStageFrmBPAMStatic() As sp_UpdateRatingStageFrmBPAMStaticDataTable
        Get
            ' As with every table property here, the getter takes no arguments and cannot fail on
            ' its own. An error from using the table arises in the caller's later calls on it.
            Return Me.tablesp_UpdateRatingStageFrmBPAMStatic
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_UpdateBNDStagePdfHst() As sp_UpdateBNDStagePdfHstDataTable
        Get
            ' Holding the returned reference keeps the table reachable even if the DataSet
            ' variable is later reassigned. Discard both references to release it.
            Return Me.tablesp_UpdateBNDStagePdfHst
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pvLorvoVexPositionMstHstSelectCurrentGENHolding() As pvLorvoVexPositionMstHstSelectCurrentGENHoldingDataTable
        Get
            ' The long property name is matched character for character by its field and type. A
            ' typo in any one of the three is caught at compile time, not at run time.
            Return Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_EodPriceCheckUTF() As sp_EodPriceCheckUTFDataTable
        Get
            ' The getter takes no lock. Code that shares one DsProGenBo across threads must
            ' coordinate its own reads and writes of the returned table.
            Return Me.tablesp_EodPriceCheckUTF
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_ClientViewTrans() As sp_ClientViewTransDataTable
        Get
            ' Design-time persistence of this table's contents follows from the Content setting
            ' above. The getter itself does the same at design time and at run time.
            Return Me.tablesp_ClientViewTrans
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaServiceView() As aaServiceViewDataTable
        Get
            ' This getter, like the others, returns the table object itself rather than a copy or
            ' view of its rows.
            Return Me.tableaaServiceView
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LorvoVexPositionTrn() As LorvoVexPositionTrnDataTable
        Get
            ' LorvoVexPositionTrn and LorvoVexPositionMstHst are read from separate fields. A
            ' change to one table's rows does not alter the other through these getters.
            Return Me.tableLorvoVexPositionTrn
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LorvoVexPositionMstHst() As LorvoVexPositionMstHstDataTable
        Get
            ' Returning the stored table unchanged keeps reads cheap. No per-call work depends on
            ' how many rows the table holds.
            Return Me.tableLorvoVexPositionMstHst
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pGetCurrentEquityHoldingByFIFO() As pGetCurrentEquityHoldingByFIFODataTable
        Get
            ' The type pGetCurrentEquityHoldingByFIFODataTable must exist with exactly this
            ' spelling for the property to compile, since the getter declares it as the return
            ' type.
            Return Me.tablepGetCurrentEquityHoldingByFIFO
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_AccountMovement() As sp_AccountMovementDataTable
        Get
            ' Each read yields the object in tablesp_AccountMovement at that moment. If that field
            ' changes between reads, two reads can return different objects.
            Return Me.tablesp_AccountMovement
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_AccountViewListing() As sp_AccountViewListingDataTable
        Get
            ' Only the getter exists, so data binding or code that tries to set this property
            ' through reflection finds no setter to call.
            Return Me.tablesp_AccountViewListing
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_ClientViewListing() As sp_ClientViewListingDataTable
        Get
            ' The return type is strongly typed, so passing this table where a different typed
            ' table is expected is rejected at compile time even with Option Strict Off.
            Return Me.tablesp_ClientViewListing
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pLorvoVexPositionTrnCountTranByVoucherID() As pLorvoVexPositionTrnCountTranByVoucherIDDataTable
        Get
            ' As with the other tables, a caller wanting an empty table of the same shape can use
            ' Clone on the whole DataSet instead of this getter.
            Return Me.tablepLorvoVexPositionTrnCountTranByVoucherID
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_SELDALIXGenerateTrnClientAvailableHolding() As sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable
        Get
            ' Attributes on this property match those on every other table property, so the
            ' designer treats all tables the same way when it persists the DataSet.
            Return Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_SELDALIXGenerateTrnClientHoldingEOD() As sp_SELDALIXGenerateTrnClientHoldingEODDataTable
        Get
            ' Two tables with the same prefix are still separate objects here, each read from its
            ' own field.
            Return Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD
        End Get
    End Property
    
    ''' <summary>
    ''' The long name is kept exactly as it stands in the field and type names. Shortening one of
    ''' them without the others will not compile.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDate() As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateDataTable
        Get
            ' The getter is the same one-line read as the shorter properties, so name length has
            ' no effect on behaviour.
            Return Me.tablesp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDate
        End Get
    End Property
    
    ''' <summary>
    ''' Like every other table property, this getter is read-only and has no setter. Rows are
    ''' changed through the returned table, never by swapping the table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FENNODEX_AIMS_NAV() As FENNODEX_AIMS_NAVDataTable
        Get
            ' The table lives as long as this instance holds it in its field. No disposal or
            ' cleanup happens when it is read.
            Return Me.tableFENNODEX_AIMS_NAV
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FENNODEX_AIMS_TSCF() As FENNODEX_AIMS_TSCFDataTable
        Get
            ' A caller that iterates this table's rows while another part of the code adds rows to
            ' it will see the collection change under it. The getter gives no isolation.
            Return Me.tableFENNODEX_AIMS_TSCF
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SELDALIX_GetWrapFeeJournalEntries() As SELDALIX_GetWrapFeeJournalEntriesDataTable
        Get
            ' The property is an instance member. Each DsProGenBo object answers with the table
            ' held in its own field.
            Return Me.tableSELDALIX_GetWrapFeeJournalEntries
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SELDALIX_GetCNDNJournalEntries() As SELDALIX_GetCNDNJournalEntriesDataTable
        Get
            ' Related by name only, this table and the BankInterest table below come from separate
            ' fields with separate types.
            Return Me.tableSELDALIX_GetCNDNJournalEntries
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SELDALIX_GetCNDNJournalEntries_BankInterest() As SELDALIX_GetCNDNJournalEntries_BankInterestDataTable
        Get
            ' The _BankInterest suffix is part of the property, field and type names alike.
            ' Dropping it in any one place breaks the link to the others.
            Return Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FENNODEX_AIMS_CAVC() As FENNODEX_AIMS_CAVCDataTable
        Get
            ' Returned as stored, so Nothing here means no table object is held in
            ' tableFENNODEX_AIMS_CAVC for this instance.
            Return Me.tableFENNODEX_AIMS_CAVC
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spRollPendingList() As spRollPendingListDataTable
        Get
            ' This is the last typed table property before the overrides. Each table above is
            ' exposed by exactly one such getter.
            Return Me.tablespRollPendingList
        End Get
    End Property
    
    ''' <summary>
    ''' The override swaps the base behaviour for a plain field. The setter stores any value without
    ''' checks, and the getter returns it unchanged. Binary serialization reads this value to decide
    ''' whether the schema travels with the data. With ExcludeSchema the receiving side must be this
    ''' same class, so that InitializeDerivedDataSet can rebuild the tables. The Visible setting
    ''' lets the designer persist the chosen mode.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(true),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As SchemaSerializationMode
        Get
            ' MyBase is never consulted, so the mode the base DataSet would keep plays no part.
            ' Every read and write of this property, including the copy made in Clone, goes
            ' through _schemaSerializationMode alone. Unlike the table properties, Browsable(true)
            ' shows this one in the property grid.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' No range or state check happens here. A value set at any time is also what the next
            ' Clone passes on.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows together with Hidden keeps the designer from persisting this collection. The getter
    ''' returns the base collection itself, so code that reaches Tables through a plain DataSet
    ''' reference sees exactly the same tables as code that goes through this class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As DataTableCollection
        Get
            ' Shadows is used because DataSet.Tables cannot be overridden. The Hidden attribute
            ' therefore applies only where the static type is DsProGenBo, while the object
            ' returned is the same either way.
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Like Tables, this hands back the base collection unchanged and is hidden only from designer
    ''' serialization.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As DataRelationCollection
        Get
            ' Shadowing adds no storage of its own. Relations added through this property or
            ' through a plain DataSet reference land in one and the same collection.
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' The base DataSet calls this while deserializing a payload that was written without its
    ''' schema. The tables and columns then have to come from this class, because the stream does
    ''' not describe them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' BeginInit has to come before InitClass and EndInit after it, so that schema changes made
        ' during InitClass are applied together when initialization ends rather than one at a
        ' time. Leaving out EndInit would leave the DataSet in initialization mode.
        Me.BeginInit
        ' There is no Try/Finally around this call. An exception from InitClass propagates out of
        ' deserialization, and EndInit is then never reached.
        Me.InitClass
        ' Once EndInit returns, the deserialization that called this method continues against the
        ' schema just built by InitClass.
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Clone overrides a base method whose return type is DataSet, so callers holding a DsProGenBo
    ''' must cast the result back, for example CType(ds.Clone(), DsProGenBo), to reach typed
    ''' properties such as spRollTB. The explicit CType inside the method makes that cast visible
    ''' even though Option Strict is Off.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As DataSet
        ' The base clone copies only the structure and leaves the rows behind. It creates an
        ' instance of the runtime type, which is why the cast to DsProGenBo succeeds here.
        Dim cln As DsProGenBo = CType(MyBase.Clone,DsProGenBo)
        ' InitVars runs on the copy, not on Me, and the copy is returned only after that call.
        cln.InitVars
        ' SchemaSerializationMode is kept in a private field of this class, so it is copied
        ' explicitly. This makes the clone serialize its schema the same way as the source.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        ' For a source whose spRollTB holds 10 rows, the returned object has the same table
        ' structure with 0 rows, and its schema mode equals the source's. Callers who also need
        ' data must load it into the clone themselves.
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False tells designer serialization to skip the raw Tables collection. Each table
    ''' is already described through its own typed property above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' The result is a constant. It does not depend on how many tables exist or whether they
        ' hold rows, so an empty DsProGenBo also returns False.
        Return false
    End Function
    
    ''' <summary>
    ''' Returns False for the same reason as ShouldSerializeTables, so the designer does not write
    ''' the relations collection directly.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Relations still exist at run time in MyBase.Relations. Only the designer's code
        ' persistence is affected, since designer serialization consults this method before
        ' writing that collection.
        Return false
    End Function
    
End Class
End Namespace
