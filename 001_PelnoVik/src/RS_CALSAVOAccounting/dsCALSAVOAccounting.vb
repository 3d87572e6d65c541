' Exposes a DataSet whose tables are each reached through a read-only property typed to its own
' table class, so callers get typed columns and rows instead of looking tables up by name in
' Tables. Every table property returns a private field, so each depends on that field having been
' set during initialization. InitializeDerivedDataSet runs InitClass between BeginInit and
' EndInit. Clone reruns InitVars on the copy and copies the schema serialization mode. Tables and
' Relations are hidden from designer serialization and both ShouldSerialize overrides return
' False, so a designer writes out the typed table properties, which are marked Content.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_CALSAVOAccounting
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        ''' <summary>
        ''' The attributes here repeat on every table property. DebuggerNonUserCode makes the
        ''' debugger step over the getter. Browsable(False) keeps the property out of a property
        ''' grid. DesignerSerializationVisibility.Content tells a designer serializer to write the
        ''' table's contents rather than assign the property, and a ReadOnly property could not take
        ''' an assignment anyway.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property fn_GetTrnAccGLCode() As fn_GetTrnAccGLCodeDataTable
            Get
                ' The getter hands back the field as it stands, with no lazy creation and no test
                ' for Nothing. If it is read before the field is assigned, the caller gets
                ' Nothing, and the first member access on the result throws
                ' NullReferenceException.
                Return Me.tablefn_GetTrnAccGLCode
            End Get
        End Property
        
        ''' <summary>
        ''' fn_GetMstAccGLCode and sp_GetMstAccGLCode, further down, share a name stem but are
        ''' declared with different table types and backed by different fields. Rows loaded into one
        ''' are never visible through the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property fn_GetMstAccGLCode() As fn_GetMstAccGLCodeDataTable
            Get
                Return Me.tablefn_GetMstAccGLCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property fn_GetSettAccGLCode() As fn_GetSettAccGLCodeDataTable
            Get
                ' fn_GetTrnAccGLCode, fn_GetMstAccGLCode and fn_GetSettAccGLCode each return a
                ' separate table object. Filling one leaves the other two as they were.
                Return Me.tablefn_GetSettAccGLCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetMstAccGLCode() As sp_GetMstAccGLCodeDataTable
            Get
                ' This returns sp_GetMstAccGLCodeDataTable, not the fn_GetMstAccGLCodeDataTable
                ' given by fn_GetMstAccGLCode above. Code that switches from one property to the
                ' other must also switch the row type it reads.
                Return Me.tablesp_GetMstAccGLCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexFeeAccrualTypeCalsavo() As LorvoVexFeeAccrualTypeCalsavoDataTable
            Get
                ' LorvoVexFeeAccrualTypeCalsavo is one of several tables sharing the
                ' LorvoVexFeeAccrual prefix: TypeCalsavo, Calsavo, TempTrn, TrnHst, EOMHst and
                ' EOMTmpPmt. Each has its own table type and its own backing field.
                Return Me.tableLorvoVexFeeAccrualTypeCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOFinGrouping3Calsavo() As aaDORDAVIOFinGrouping3CalsavoDataTable
            Get
                Return Me.tableaaDORDAVIOFinGrouping3Calsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoAAAGLAssetFinGrpCalsavo() As BoAAAGLAssetFinGrpCalsavoDataTable
            Get
                ' Because the getter returns the same field on every call, two reads give the same
                ' table object. A row added through one reference shows up through the other.
                Return Me.tableBoAAAGLAssetFinGrpCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOSettlementCodeCalsavo() As aaDORDAVIOSettlementCodeCalsavoDataTable
            Get
                Return Me.tableaaDORDAVIOSettlementCodeCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetGLItemCode() As sp_GetGLItemCodeDataTable
            Get
                ' sp_GetGLItemCode has its own table class, separate from the three
                ' fn_Get...AccGLCode tables and from sp_GetMstAccGLCode. Its columns are not
                ' shared with theirs.
                Return Me.tablesp_GetGLItemCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spCreateFeeAccrualJournalPMEOM() As spCreateFeeAccrualJournalPMEOMDataTable
            Get
                ' spCreateFeeAccrualJournalPMEOM and spCreateFeeAccrualPMEOMPmtJournal, just
                ' below, differ only in word order. They are backed by different fields of
                ' different types, so mixing them up reads or fills the wrong table.
                Return Me.tablespCreateFeeAccrualJournalPMEOM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spCreateFeeAccrualPMEOMPmtJournal() As spCreateFeeAccrualPMEOMPmtJournalDataTable
            Get
                Return Me.tablespCreateFeeAccrualPMEOMPmtJournal
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate() As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable
            Get
                ' This table is distinct from LorvoVexFeeAccrualEOMHst, near the end of the class.
                ' The two names share most of their text, but the property types differ, and
                ' filling one does not touch the other.
                Return Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spGenAdHocMJ() As spGenAdHocMJDataTable
            Get
                ' spGenAdHocMJ is a single field read like any other here. Nothing in this class
                ' ties it to the fee-accrual journal tables around it.
                Return Me.tablespGenAdHocMJ
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOBankAccountCalsavoSql() As aaDORDAVIOBankAccountCalsavoSqlDataTable
            Get
                ' aaDORDAVIOBankAccountCalsavoSql and aaDORDAVIOBankAccountCalsavo, further down,
                ' are separate properties with separate table types. The Sql suffix is the only
                ' difference in name, but rows do not pass between them.
                Return Me.tableaaDORDAVIOBankAccountCalsavoSql
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexFeeAccrualCalsavo() As LorvoVexFeeAccrualCalsavoDataTable
            Get
                Return Me.tableLorvoVexFeeAccrualCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexFeeAccrualTempTrn() As LorvoVexFeeAccrualTempTrnDataTable
            Get
                ' LorvoVexFeeAccrualTempTrn and LorvoVexFeeAccrualTrnHst, next, are two separate
                ' table objects. Moving data from one to the other has to be done by the caller;
                ' no member of this class copies rows between them.
                Return Me.tableLorvoVexFeeAccrualTempTrn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexFeeAccrualTrnHst() As LorvoVexFeeAccrualTrnHstDataTable
            Get
                Return Me.tableLorvoVexFeeAccrualTrnHst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spWrapAccountForceSelling() As spWrapAccountForceSellingDataTable
            Get
                ' spWrapAccountForceSelling returns its own table type, like every property here.
                ' Callers must cast nothing, because the property's declared type already fixes
                ' the row class.
                Return Me.tablespWrapAccountForceSelling
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spCreateWrapFeeAccrualJournal() As spCreateWrapFeeAccrualJournalDataTable
            Get
                ' spCreateWrapFeeAccrualJournal is a different table from
                ' spCreateFeeAccrualJournal, declared later. The only difference in name is the
                ' word Wrap, but each property returns its own field.
                Return Me.tablespCreateWrapFeeAccrualJournal
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexWrapFeeAccrualTmpPmt() As LorvoVexWrapFeeAccrualTmpPmtDataTable
            Get
                ' This payment table belongs to the Wrap set, next to LorvoVexWrapFeeAccrualHst
                ' and spCreateWrapFeePmtJournal. Its rows are independent of the EOM payment table
                ' that follows.
                Return Me.tableLorvoVexWrapFeeAccrualTmpPmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexFeeAccrualEOMTmpPmt() As LorvoVexFeeAccrualEOMTmpPmtDataTable
            Get
                ' This payment table is separate from LorvoVexWrapFeeAccrualTmpPmt. The two must be
                ' filled and read independently.
                Return Me.tableLorvoVexFeeAccrualEOMTmpPmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spCreateWrapFeePmtJournal() As spCreateWrapFeePmtJournalDataTable
            Get
                ' spCreateWrapFeePmtJournal is separate from spCreateWrapFeeAccrualJournal above.
                ' Each keeps its own rows and its own schema.
                Return Me.tablespCreateWrapFeePmtJournal
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate() As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable
            Get
                ' This is a third Wrap-history table. It is distinct both from
                ' LorvoVexWrapFeeAccrualHst and from LorvoVexWrapFeeAccrualHst_FundList, and
                ' filling it leaves those two unchanged.
                Return Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spAutoWrapFeeSetOff() As spAutoWrapFeeSetOffDataTable
            Get
                ' spAutoWrapFeeSetOff and pGetAutoWrapFeePaymentData, two properties down, are
                ' independent tables. This class does not link them with any relation of its own.
                Return Me.tablespAutoWrapFeeSetOff
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexWrapFeeAccrualHst() As LorvoVexWrapFeeAccrualHstDataTable
            Get
                ' LorvoVexWrapFeeAccrualHst is the table that the _FundList property further down
                ' is kept apart from. Reading one never returns the other's rows.
                Return Me.tableLorvoVexWrapFeeAccrualHst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pGetAutoWrapFeePaymentData() As pGetAutoWrapFeePaymentDataDataTable
            Get
                Return Me.tablepGetAutoWrapFeePaymentData
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spCreateBankInterestMonthEnd() As spCreateBankInterestMonthEndDataTable
            Get
                ' spCreateBankInterestMonthEnd follows the same pattern: a typed getter over one
                ' field, with no filtering or copying on the way out.
                Return Me.tablespCreateBankInterestMonthEnd
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOBankAccountCalsavo() As aaDORDAVIOBankAccountCalsavoDataTable
            Get
                ' Compare aaDORDAVIOBankAccountCalsavoSql, declared earlier with a different table
                ' type. Both can hold rows at once without affecting each other.
                Return Me.tableaaDORDAVIOBankAccountCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spCreateMarginInterestJournal() As spCreateMarginInterestJournalDataTable
            Get
                ' spCreateMarginInterestJournal is a separate table from the fee-accrual journal
                ' tables around it, with its own type.
                Return Me.tablespCreateMarginInterestJournal
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spCreateFeeAccrualJournal() As spCreateFeeAccrualJournalDataTable
            Get
                ' spCreateFeeAccrualJournal differs from spCreateFeeAccrualJournalPMEOM and from
                ' spCreateWrapFeeAccrualJournal. Three near-identical names point at three
                ' separate fields.
                Return Me.tablespCreateFeeAccrualJournal
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexWrapFeeAccrualHst_FundList() As LorvoVexWrapFeeAccrualHst_FundListDataTable
            Get
                ' This table is a separate object from LorvoVexWrapFeeAccrualHst. Rows placed in one
                ' are not copied into the other by this class.
                Return Me.tableLorvoVexWrapFeeAccrualHst_FundList
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property GetFundBizDateBankBalance() As GetFundBizDateBankBalanceDataTable
            Get
                ' GetFundBizDateBankBalance returns its field directly. A caller that keeps the
                ' reference sees later changes to the same table object.
                Return Me.tableGetFundBizDateBankBalance
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spSELDALIXNonWrapNPRSCashTransfer() As spSELDALIXNonWrapNPRSCashTransferDataTable
            Get
                ' spSELDALIXNonWrapNPRSCashTransfer is a plain typed getter like the rest. Its
                ' name is used as it stands.
                Return Me.tablespSELDALIXNonWrapNPRSCashTransfer
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexFeeAccrualEOMHst() As LorvoVexFeeAccrualEOMHstDataTable
            Get
                ' LorvoVexFeeAccrualEOMHst is the last table property. It is distinct from
                ' pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate and from
                ' LorvoVexFeeAccrualEOMTmpPmt, which are declared earlier.
                Return Me.tableLorvoVexFeeAccrualEOMHst
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike the table properties, this one is Browsable(True) with Visible serialization. A
        ''' property grid shows it, and a designer writes its value out directly rather than its
        ''' contents.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As SchemaSerializationMode
            Get
                ' The mode is read from this class's own _schemaSerializationMode field instead of
                ' from the base DataSet. The getter and setter both go only through that field.
                Return Me._schemaSerializationMode
            End Get
            Set
                ' Any SchemaSerializationMode value is stored as given. The setter makes no check
                ' of its own before storing it.
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows hides the base Tables only for code typed as this class. Code holding the object
        ''' as a plain DataSet reaches MyBase.Tables directly, and both paths give the same
        ''' collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As DataTableCollection
            Get
                ' The getter adds nothing to the base property. It exists so the Hidden
                ' serialization attribute can be attached, which keeps a designer from writing the
                ' collection alongside the typed table properties.
                Return MyBase.Tables
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As DataRelationCollection
            Get
                ' Relations is handled like Tables. The same base collection is returned, and
                ' Hidden stops a designer from serializing it.
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' This overrides the base DataSet hook for building the derived schema. The three calls
        ''' inside must stay in this order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            ' BeginInit must come first. Changes InitClass makes are then treated as one
            ' initialization rather than applied piece by piece.
            Me.BeginInit
            Me.InitClass
            ' EndInit closes the initialization opened by BeginInit. If it were dropped, the
            ' DataSet would be left in its initializing state.
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataSet
            ' MyBase.Clone builds a new instance of the same runtime type, with the schema but no
            ' rows. The cast to dsCALSAVOAccounting therefore holds, and the typed members can be
            ' reached on the copy.
            Dim cln As dsCALSAVOAccounting = CType(MyBase.Clone,dsCALSAVOAccounting)
            ' The copy is built by the base class, not by this method, so its typed table fields
            ' are not set here. InitVars has to run on the copy before it is returned. Otherwise a
            ' property such as cln.LorvoVexFeeAccrualCalsavo could give a table other than the one in
            ' cln.Tables.
            cln.InitVars
            ' The mode is copied by hand because it lives in this class's own field. Without this
            ' line, the clone would keep whatever value that field held after construction rather
            ' than the source's setting.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            ' The returned copy has the source's tables and columns but none of its data. Its
            ' typed properties point at the copy's own tables, not at the source's.
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' Returning False stops a designer from serializing the Tables collection. The tables
            ' are written only through the typed properties marked Content, so they are not
            ' emitted twice.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            ' Returning False here keeps Relations out of designer serialization, matching the
            ' Hidden attribute on the Relations property.
            Return false
        End Function
        
    End Class
    
End Namespace
