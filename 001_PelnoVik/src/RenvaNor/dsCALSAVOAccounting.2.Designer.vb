Namespace RenvaNor
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableaaDORDAVIOAssetClassCalsavo = CType(MyBase.Tables("aaDORDAVIOAssetClassCalsavo"),aaDORDAVIOAssetClassCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOAssetClassCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOAssetClassCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOFinancialInstCalsavo = CType(MyBase.Tables("aaDORDAVIOFinancialInstCalsavo"),aaDORDAVIOFinancialInstCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOFinancialInstCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOFinancialInstCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOFinGrouping1Calsavo = CType(MyBase.Tables("aaDORDAVIOFinGrouping1Calsavo"),aaDORDAVIOFinGrouping1CalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOFinGrouping1Calsavo) Is Nothing) Then
                Me.tableaaDORDAVIOFinGrouping1Calsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOFinGrouping2Calsavo = CType(MyBase.Tables("aaDORDAVIOFinGrouping2Calsavo"),aaDORDAVIOFinGrouping2CalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOFinGrouping2Calsavo) Is Nothing) Then
                Me.tableaaDORDAVIOFinGrouping2Calsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOFinGroupingCalsavo = CType(MyBase.Tables("aaDORDAVIOFinGroupingCalsavo"),aaDORDAVIOFinGroupingCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOFinGroupingCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOFinGroupingCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOPaymentModeCalsavo = CType(MyBase.Tables("aaDORDAVIOPaymentModeCalsavo"),aaDORDAVIOPaymentModeCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOPaymentModeCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOPaymentModeCalsavo.InitVars
            End If
        End If
        Me.tableBoAAAGLChartCalsavo = CType(MyBase.Tables("BoAAAGLChartCalsavo"),BoAAAGLChartCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAGLChartCalsavo) Is Nothing) Then
                Me.tableBoAAAGLChartCalsavo.InitVars
            End If
        End If
        Me.tablepaaDORDAVIOBankAccountCalsavoSelectByPaymentEntity = CType(MyBase.Tables("paaDORDAVIOBankAccountCalsavoSelectByPaymentEntity"),paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaDORDAVIOBankAccountCalsavoSelectByPaymentEntity) Is Nothing) Then
                Me.tablepaaDORDAVIOBankAccountCalsavoSelectByPaymentEntity.InitVars
            End If
        End If
        Me.tablepaaDORDAVIOPaymentModeCalsavoLookUp = CType(MyBase.Tables("paaDORDAVIOPaymentModeCalsavoLookUp"),paaDORDAVIOPaymentModeCalsavoLookUpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaDORDAVIOPaymentModeCalsavoLookUp) Is Nothing) Then
                Me.tablepaaDORDAVIOPaymentModeCalsavoLookUp.InitVars
            End If
        End If
        Me.tablepBoAAAGLChartCalsavoSelectRecCntBlockCnt = CType(MyBase.Tables("pBoAAAGLChartCalsavoSelectRecCntBlockCnt"),pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoAAAGLChartCalsavoSelectRecCntBlockCnt) Is Nothing) Then
                Me.tablepBoAAAGLChartCalsavoSelectRecCntBlockCnt.InitVars
            End If
        End If
        Me.tableBoAAAGLMapLibraryCalsavo = CType(MyBase.Tables("BoAAAGLMapLibraryCalsavo"),BoAAAGLMapLibraryCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAGLMapLibraryCalsavo) Is Nothing) Then
                Me.tableBoAAAGLMapLibraryCalsavo.InitVars
            End If
        End If
        Me.tablepaaDORDAVIOBankAccountCalsavoSelectBankGL = CType(MyBase.Tables("paaDORDAVIOBankAccountCalsavoSelectBankGL"),paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaDORDAVIOBankAccountCalsavoSelectBankGL) Is Nothing) Then
                Me.tablepaaDORDAVIOBankAccountCalsavoSelectBankGL.InitVars
            End If
        End If
        Me.tablepaaDORDAVIOBankAccCalsavoLookupByPaymentEntity = CType(MyBase.Tables("paaDORDAVIOBankAccCalsavoLookupByPaymentEntity"),paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaDORDAVIOBankAccCalsavoLookupByPaymentEntity) Is Nothing) Then
                Me.tablepaaDORDAVIOBankAccCalsavoLookupByPaymentEntity.InitVars
            End If
        End If
        Me.tablepBoAAAGLChartCalsavoSelectForMJ = CType(MyBase.Tables("pBoAAAGLChartCalsavoSelectForMJ"),pBoAAAGLChartCalsavoSelectForMJDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoAAAGLChartCalsavoSelectForMJ) Is Nothing) Then
                Me.tablepBoAAAGLChartCalsavoSelectForMJ.InitVars
            End If
        End If
        Me.tablespRptDEWithDist = CType(MyBase.Tables("spRptDEWithDist"),spRptDEWithDistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespRptDEWithDist) Is Nothing) Then
                Me.tablespRptDEWithDist.InitVars
            End If
        End If
        Me.tablefn_GetTrnAccGLCode = CType(MyBase.Tables("fn_GetTrnAccGLCode"),fn_GetTrnAccGLCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefn_GetTrnAccGLCode) Is Nothing) Then
                Me.tablefn_GetTrnAccGLCode.InitVars
            End If
        End If
        Me.tablefn_GetMstAccGLCode = CType(MyBase.Tables("fn_GetMstAccGLCode"),fn_GetMstAccGLCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefn_GetMstAccGLCode) Is Nothing) Then
                Me.tablefn_GetMstAccGLCode.InitVars
            End If
        End If
        Me.tablefn_GetSettAccGLCode = CType(MyBase.Tables("fn_GetSettAccGLCode"),fn_GetSettAccGLCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefn_GetSettAccGLCode) Is Nothing) Then
                Me.tablefn_GetSettAccGLCode.InitVars
            End If
        End If
        Me.tablesp_GetMstAccGLCode = CType(MyBase.Tables("sp_GetMstAccGLCode"),sp_GetMstAccGLCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetMstAccGLCode) Is Nothing) Then
                Me.tablesp_GetMstAccGLCode.InitVars
            End If
        End If
        Me.tableLorvoVexFeeAccrualTypeCalsavo = CType(MyBase.Tables("LorvoVexFeeAccrualTypeCalsavo"),LorvoVexFeeAccrualTypeCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexFeeAccrualTypeCalsavo) Is Nothing) Then
                Me.tableLorvoVexFeeAccrualTypeCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOFinGrouping3Calsavo = CType(MyBase.Tables("aaDORDAVIOFinGrouping3Calsavo"),aaDORDAVIOFinGrouping3CalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOFinGrouping3Calsavo) Is Nothing) Then
                Me.tableaaDORDAVIOFinGrouping3Calsavo.InitVars
            End If
        End If
        Me.tableBoAAAGLAssetFinGrpCalsavo = CType(MyBase.Tables("BoAAAGLAssetFinGrpCalsavo"),BoAAAGLAssetFinGrpCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAGLAssetFinGrpCalsavo) Is Nothing) Then
                Me.tableBoAAAGLAssetFinGrpCalsavo.InitVars
            End If
        End If
        Me.tableaaDORDAVIOSettlementCodeCalsavo = CType(MyBase.Tables("aaDORDAVIOSettlementCodeCalsavo"),aaDORDAVIOSettlementCodeCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOSettlementCodeCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOSettlementCodeCalsavo.InitVars
            End If
        End If
        Me.tablesp_GetGLItemCode = CType(MyBase.Tables("sp_GetGLItemCode"),sp_GetGLItemCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetGLItemCode) Is Nothing) Then
                Me.tablesp_GetGLItemCode.InitVars
            End If
        End If
        Me.tablespCreateFeeAccrualJournalPMEOM = CType(MyBase.Tables("spCreateFeeAccrualJournalPMEOM"),spCreateFeeAccrualJournalPMEOMDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespCreateFeeAccrualJournalPMEOM) Is Nothing) Then
                Me.tablespCreateFeeAccrualJournalPMEOM.InitVars
            End If
        End If
        Me.tablespCreateFeeAccrualPMEOMPmtJournal = CType(MyBase.Tables("spCreateFeeAccrualPMEOMPmtJournal"),spCreateFeeAccrualPMEOMPmtJournalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespCreateFeeAccrualPMEOMPmtJournal) Is Nothing) Then
                Me.tablespCreateFeeAccrualPMEOMPmtJournal.InitVars
            End If
        End If
        Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate = CType(MyBase.Tables("pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate"),pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate) Is Nothing) Then
                Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.InitVars
            End If
        End If
        Me.tablespGenAdHocMJ = CType(MyBase.Tables("spGenAdHocMJ"),spGenAdHocMJDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGenAdHocMJ) Is Nothing) Then
                Me.tablespGenAdHocMJ.InitVars
            End If
        End If
        Me.tableaaDORDAVIOBankAccountCalsavoSql = CType(MyBase.Tables("aaDORDAVIOBankAccountCalsavoSql"),aaDORDAVIOBankAccountCalsavoSqlDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOBankAccountCalsavoSql) Is Nothing) Then
                Me.tableaaDORDAVIOBankAccountCalsavoSql.InitVars
            End If
        End If
        Me.tableLorvoVexFeeAccrualCalsavo = CType(MyBase.Tables("LorvoVexFeeAccrualCalsavo"),LorvoVexFeeAccrualCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexFeeAccrualCalsavo) Is Nothing) Then
                Me.tableLorvoVexFeeAccrualCalsavo.InitVars
            End If
        End If
        Me.tableLorvoVexFeeAccrualTempTrn = CType(MyBase.Tables("LorvoVexFeeAccrualTempTrn"),LorvoVexFeeAccrualTempTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexFeeAccrualTempTrn) Is Nothing) Then
                Me.tableLorvoVexFeeAccrualTempTrn.InitVars
            End If
        End If
        Me.tableLorvoVexFeeAccrualTrnHst = CType(MyBase.Tables("LorvoVexFeeAccrualTrnHst"),LorvoVexFeeAccrualTrnHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexFeeAccrualTrnHst) Is Nothing) Then
                Me.tableLorvoVexFeeAccrualTrnHst.InitVars
            End If
        End If
        Me.tablespWrapAccountForceSelling = CType(MyBase.Tables("spWrapAccountForceSelling"),spWrapAccountForceSellingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespWrapAccountForceSelling) Is Nothing) Then
                Me.tablespWrapAccountForceSelling.InitVars
            End If
        End If
        Me.tablespCreateWrapFeeAccrualJournal = CType(MyBase.Tables("spCreateWrapFeeAccrualJournal"),spCreateWrapFeeAccrualJournalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespCreateWrapFeeAccrualJournal) Is Nothing) Then
                Me.tablespCreateWrapFeeAccrualJournal.InitVars
            End If
        End If
        Me.tableLorvoVexWrapFeeAccrualTmpPmt = CType(MyBase.Tables("LorvoVexWrapFeeAccrualTmpPmt"),LorvoVexWrapFeeAccrualTmpPmtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexWrapFeeAccrualTmpPmt) Is Nothing) Then
                Me.tableLorvoVexWrapFeeAccrualTmpPmt.InitVars
            End If
        End If
        Me.tableLorvoVexFeeAccrualEOMTmpPmt = CType(MyBase.Tables("LorvoVexFeeAccrualEOMTmpPmt"),LorvoVexFeeAccrualEOMTmpPmtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexFeeAccrualEOMTmpPmt) Is Nothing) Then
                Me.tableLorvoVexFeeAccrualEOMTmpPmt.InitVars
            End If
        End If
        Me.tablespCreateWrapFeePmtJournal = CType(MyBase.Tables("spCreateWrapFeePmtJournal"),spCreateWrapFeePmtJournalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespCreateWrapFeePmtJournal) Is Nothing) Then
                Me.tablespCreateWrapFeePmtJournal.InitVars
            End If
        End If
        Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate = CType(MyBase.Tables("pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate"),pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate) Is Nothing) Then
                Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.InitVars
            End If
        End If
        Me.tablespAutoWrapFeeSetOff = CType(MyBase.Tables("spAutoWrapFeeSetOff"),spAutoWrapFeeSetOffDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespAutoWrapFeeSetOff) Is Nothing) Then
                Me.tablespAutoWrapFeeSetOff.InitVars
            End If
        End If
        Me.tableLorvoVexWrapFeeAccrualHst = CType(MyBase.Tables("LorvoVexWrapFeeAccrualHst"),LorvoVexWrapFeeAccrualHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexWrapFeeAccrualHst) Is Nothing) Then
                Me.tableLorvoVexWrapFeeAccrualHst.InitVars
            End If
        End If
        Me.tablepGetAutoWrapFeePaymentData = CType(MyBase.Tables("pGetAutoWrapFeePaymentData"),pGetAutoWrapFeePaymentDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepGetAutoWrapFeePaymentData) Is Nothing) Then
                Me.tablepGetAutoWrapFeePaymentData.InitVars
            End If
        End If
        Me.tablespCreateBankInterestMonthEnd = CType(MyBase.Tables("spCreateBankInterestMonthEnd"),spCreateBankInterestMonthEndDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespCreateBankInterestMonthEnd) Is Nothing) Then
                Me.tablespCreateBankInterestMonthEnd.InitVars
            End If
        End If
        Me.tableaaDORDAVIOBankAccountCalsavo = CType(MyBase.Tables("aaDORDAVIOBankAccountCalsavo"),aaDORDAVIOBankAccountCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOBankAccountCalsavo) Is Nothing) Then
                Me.tableaaDORDAVIOBankAccountCalsavo.InitVars
            End If
        End If
        Me.tablespCreateMarginInterestJournal = CType(MyBase.Tables("spCreateMarginInterestJournal"),spCreateMarginInterestJournalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespCreateMarginInterestJournal) Is Nothing) Then
                Me.tablespCreateMarginInterestJournal.InitVars
            End If
        End If
        Me.tablespCreateFeeAccrualJournal = CType(MyBase.Tables("spCreateFeeAccrualJournal"),spCreateFeeAccrualJournalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespCreateFeeAccrualJournal) Is Nothing) Then
                Me.tablespCreateFeeAccrualJournal.InitVars
            End If
        End If
        Me.tableLorvoVexWrapFeeAccrualHst_FundList = CType(MyBase.Tables("LorvoVexWrapFeeAccrualHst_FundList"),LorvoVexWrapFeeAccrualHst_FundListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexWrapFeeAccrualHst_FundList) Is Nothing) Then
                Me.tableLorvoVexWrapFeeAccrualHst_FundList.InitVars
            End If
        End If
        Me.tableGetFundBizDateBankBalance = CType(MyBase.Tables("GetFundBizDateBankBalance"),GetFundBizDateBankBalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetFundBizDateBankBalance) Is Nothing) Then
                Me.tableGetFundBizDateBankBalance.InitVars
            End If
        End If
        Me.tablespSELDALIXNonWrapNPRSCashTransfer = CType(MyBase.Tables("spSELDALIXNonWrapNPRSCashTransfer"),spSELDALIXNonWrapNPRSCashTransferDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespSELDALIXNonWrapNPRSCashTransfer) Is Nothing) Then
                Me.tablespSELDALIXNonWrapNPRSCashTransfer.InitVars
            End If
        End If
        Me.tableLorvoVexFeeAccrualEOMHst = CType(MyBase.Tables("LorvoVexFeeAccrualEOMHst"),LorvoVexFeeAccrualEOMHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexFeeAccrualEOMHst) Is Nothing) Then
                Me.tableLorvoVexFeeAccrualEOMHst.InitVars
            End If
        End If
        Me.relationFK_BoAAAGLAssetFinGrpCalsavo_aaDORDAVIOFinGrouping3Calsavo = Me.Relations("FK_BoAAAGLAssetFinGrpCalsavo_aaDORDAVIOFinGrouping3Calsavo")
        Me.relationFK_BoAAAGLAssetFinGrpCalsavo_BoAAAGLChartCalsavo = Me.Relations("FK_BoAAAGLAssetFinGrpCalsavo_BoAAAGLChartCalsavo")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsCALSAVOAccounting"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsCALSAVOAccounting.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableaaDORDAVIOAssetClassCalsavo = New aaDORDAVIOAssetClassCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOAssetClassCalsavo)
        Me.tableaaDORDAVIOFinancialInstCalsavo = New aaDORDAVIOFinancialInstCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFinancialInstCalsavo)
        Me.tableaaDORDAVIOFinGrouping1Calsavo = New aaDORDAVIOFinGrouping1CalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFinGrouping1Calsavo)
        Me.tableaaDORDAVIOFinGrouping2Calsavo = New aaDORDAVIOFinGrouping2CalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFinGrouping2Calsavo)
        Me.tableaaDORDAVIOFinGroupingCalsavo = New aaDORDAVIOFinGroupingCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFinGroupingCalsavo)
        Me.tableaaDORDAVIOPaymentModeCalsavo = New aaDORDAVIOPaymentModeCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOPaymentModeCalsavo)
        Me.tableBoAAAGLChartCalsavo = New BoAAAGLChartCalsavoDataTable()
        MyBase.Tables.Add(Me.tableBoAAAGLChartCalsavo)
        Me.tablepaaDORDAVIOBankAccountCalsavoSelectByPaymentEntity = New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable()
        MyBase.Tables.Add(Me.tablepaaDORDAVIOBankAccountCalsavoSelectByPaymentEntity)
        Me.tablepaaDORDAVIOPaymentModeCalsavoLookUp = New paaDORDAVIOPaymentModeCalsavoLookUpDataTable()
        MyBase.Tables.Add(Me.tablepaaDORDAVIOPaymentModeCalsavoLookUp)
        Me.tablepBoAAAGLChartCalsavoSelectRecCntBlockCnt = New pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable()
        MyBase.Tables.Add(Me.tablepBoAAAGLChartCalsavoSelectRecCntBlockCnt)
        Me.tableBoAAAGLMapLibraryCalsavo = New BoAAAGLMapLibraryCalsavoDataTable()
        MyBase.Tables.Add(Me.tableBoAAAGLMapLibraryCalsavo)
        Me.tablepaaDORDAVIOBankAccountCalsavoSelectBankGL = New paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable()
        MyBase.Tables.Add(Me.tablepaaDORDAVIOBankAccountCalsavoSelectBankGL)
        Me.tablepaaDORDAVIOBankAccCalsavoLookupByPaymentEntity = New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable()
        MyBase.Tables.Add(Me.tablepaaDORDAVIOBankAccCalsavoLookupByPaymentEntity)
        Me.tablepBoAAAGLChartCalsavoSelectForMJ = New pBoAAAGLChartCalsavoSelectForMJDataTable()
        MyBase.Tables.Add(Me.tablepBoAAAGLChartCalsavoSelectForMJ)
        Me.tablespRptDEWithDist = New spRptDEWithDistDataTable()
        MyBase.Tables.Add(Me.tablespRptDEWithDist)
        Me.tablefn_GetTrnAccGLCode = New fn_GetTrnAccGLCodeDataTable()
        MyBase.Tables.Add(Me.tablefn_GetTrnAccGLCode)
        Me.tablefn_GetMstAccGLCode = New fn_GetMstAccGLCodeDataTable()
        MyBase.Tables.Add(Me.tablefn_GetMstAccGLCode)
        Me.tablefn_GetSettAccGLCode = New fn_GetSettAccGLCodeDataTable()
        MyBase.Tables.Add(Me.tablefn_GetSettAccGLCode)
        Me.tablesp_GetMstAccGLCode = New sp_GetMstAccGLCodeDataTable()
        MyBase.Tables.Add(Me.tablesp_GetMstAccGLCode)
        Me.tableLorvoVexFeeAccrualTypeCalsavo = New LorvoVexFeeAccrualTypeCalsavoDataTable()
        MyBase.Tables.Add(Me.tableLorvoVexFeeAccrualTypeCalsavo)
        Me.tableaaDORDAVIOFinGrouping3Calsavo = New aaDORDAVIOFinGrouping3CalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFinGrouping3Calsavo)
        Me.tableBoAAAGLAssetFinGrpCalsavo = New BoAAAGLAssetFinGrpCalsavoDataTable()
        MyBase.Tables.Add(Me.tableBoAAAGLAssetFinGrpCalsavo)
        Me.tableaaDORDAVIOSettlementCodeCalsavo = New aaDORDAVIOSettlementCodeCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOSettlementCodeCalsavo)
        Me.tablesp_GetGLItemCode = New sp_GetGLItemCodeDataTable()
        MyBase.Tables.Add(Me.tablesp_GetGLItemCode)
        Me.tablespCreateFeeAccrualJournalPMEOM = New spCreateFeeAccrualJournalPMEOMDataTable()
        MyBase.Tables.Add(Me.tablespCreateFeeAccrualJournalPMEOM)
        Me.tablespCreateFeeAccrualPMEOMPmtJournal = New spCreateFeeAccrualPMEOMPmtJournalDataTable()
        MyBase.Tables.Add(Me.tablespCreateFeeAccrualPMEOMPmtJournal)
        Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate = New pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable()
        MyBase.Tables.Add(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate)
        Me.tablespGenAdHocMJ = New spGenAdHocMJDataTable()
        MyBase.Tables.Add(Me.tablespGenAdHocMJ)
        Me.tableaaDORDAVIOBankAccountCalsavoSql = New aaDORDAVIOBankAccountCalsavoSqlDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOBankAccountCalsavoSql)
        Me.tableLorvoVexFeeAccrualCalsavo = New LorvoVexFeeAccrualCalsavoDataTable()
        MyBase.Tables.Add(Me.tableLorvoVexFeeAccrualCalsavo)
        Me.tableLorvoVexFeeAccrualTempTrn = New LorvoVexFeeAccrualTempTrnDataTable()
        MyBase.Tables.Add(Me.tableLorvoVexFeeAccrualTempTrn)
        Me.tableLorvoVexFeeAccrualTrnHst = New LorvoVexFeeAccrualTrnHstDataTable()
        MyBase.Tables.Add(Me.tableLorvoVexFeeAccrualTrnHst)
        Me.tablespWrapAccountForceSelling = New spWrapAccountForceSellingDataTable()
        MyBase.Tables.Add(Me.tablespWrapAccountForceSelling)
        Me.tablespCreateWrapFeeAccrualJournal = New spCreateWrapFeeAccrualJournalDataTable()
        MyBase.Tables.Add(Me.tablespCreateWrapFeeAccrualJournal)
        Me.tableLorvoVexWrapFeeAccrualTmpPmt = New LorvoVexWrapFeeAccrualTmpPmtDataTable()
        MyBase.Tables.Add(Me.tableLorvoVexWrapFeeAccrualTmpPmt)
        Me.tableLorvoVexFeeAccrualEOMTmpPmt = New LorvoVexFeeAccrualEOMTmpPmtDataTable()
        MyBase.Tables.Add(Me.tableLorvoVexFeeAccrualEOMTmpPmt)
        Me.tablespCreateWrapFeePmtJournal = New spCreateWrapFeePmtJournalDataTable()
        MyBase.Tables.Add(Me.tablespCreateWrapFeePmtJournal)
        Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate = New pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable()
        MyBase.Tables.Add(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate)
        Me.tablespAutoWrapFeeSetOff = New spAutoWrapFeeSetOffDataTable()
        MyBase.Tables.Add(Me.tablespAutoWrapFeeSetOff)
        Me.tableLorvoVexWrapFeeAccrualHst = New LorvoVexWrapFeeAccrualHstDataTable()
        MyBase.Tables.Add(Me.tableLorvoVexWrapFeeAccrualHst)
        Me.tablepGetAutoWrapFeePaymentData = New pGetAutoWrapFeePaymentDataDataTable()
        MyBase.Tables.Add(Me.tablepGetAutoWrapFeePaymentData)
        Me.tablespCreateBankInterestMonthEnd = New spCreateBankInterestMonthEndDataTable()
        MyBase.Tables.Add(Me.tablespCreateBankInterestMonthEnd)
        Me.tableaaDORDAVIOBankAccountCalsavo = New aaDORDAVIOBankAccountCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOBankAccountCalsavo)
        Me.tablespCreateMarginInterestJournal = New spCreateMarginInterestJournalDataTable()
        MyBase.Tables.Add(Me.tablespCreateMarginInterestJournal)
        Me.tablespCreateFeeAccrualJournal = New spCreateFeeAccrualJournalDataTable()
        MyBase.Tables.Add(Me.tablespCreateFeeAccrualJournal)
        Me.tableLorvoVexWrapFeeAccrualHst_FundList = New LorvoVexWrapFeeAccrualHst_FundListDataTable()
        MyBase.Tables.Add(Me.tableLorvoVexWrapFeeAccrualHst_FundList)
        Me.tableGetFundBizDateBankBalance = New GetFundBizDateBankBalanceDataTable()
        MyBase.Tables.Add(Me.tableGetFundBizDateBankBalance)
        Me.tablespSELDALIXNonWrapNPRSCashTransfer = New spSELDALIXNonWrapNPRSCashTransferDataTable()
        MyBase.Tables.Add(Me.tablespSELDALIXNonWrapNPRSCashTransfer)
        Me.tableLorvoVexFeeAccrualEOMHst = New LorvoVexFeeAccrualEOMHstDataTable()
        MyBase.Tables.Add(Me.tableLorvoVexFeeAccrualEOMHst)
        Me.relationFK_BoAAAGLAssetFinGrpCalsavo_aaDORDAVIOFinGrouping3Calsavo = New Global.System.Data.DataRelation("FK_BoAAAGLAssetFinGrpCalsavo_aaDORDAVIOFinGrouping3Calsavo", New Global.System.Data.DataColumn() {Me.tableaaDORDAVIOFinGrouping3Calsavo.qRptGrp3IDColumn}, New Global.System.Data.DataColumn() {Me.tableBoAAAGLAssetFinGrpCalsavo.qRptGrp3IDColumn}, false)
        Me.Relations.Add(Me.relationFK_BoAAAGLAssetFinGrpCalsavo_aaDORDAVIOFinGrouping3Calsavo)
        Me.relationFK_BoAAAGLAssetFinGrpCalsavo_BoAAAGLChartCalsavo = New Global.System.Data.DataRelation("FK_BoAAAGLAssetFinGrpCalsavo_BoAAAGLChartCalsavo", New Global.System.Data.DataColumn() {Me.tableBoAAAGLChartCalsavo.qGLCodeColumn}, New Global.System.Data.DataColumn() {Me.tableBoAAAGLAssetFinGrpCalsavo.qGLCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_BoAAAGLAssetFinGrpCalsavo_BoAAAGLChartCalsavo)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOAssetClassCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOFinancialInstCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOFinGrouping1Calsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaDORDAVIOFinGrouping2Calsavo() As Boolean
        Return false
    End Function
    
End Class
End Namespace
