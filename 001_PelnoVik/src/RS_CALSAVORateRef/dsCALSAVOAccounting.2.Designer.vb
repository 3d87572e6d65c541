Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml


Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As DataSet = New DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("aaDORDAVIOAssetClassCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOAssetClassCalsavoDataTable(ds.Tables("aaDORDAVIOAssetClassCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFinancialInstCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFinancialInstCalsavoDataTable(ds.Tables("aaDORDAVIOFinancialInstCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFinGrouping1Calsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFinGrouping1CalsavoDataTable(ds.Tables("aaDORDAVIOFinGrouping1Calsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFinGrouping2Calsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFinGrouping2CalsavoDataTable(ds.Tables("aaDORDAVIOFinGrouping2Calsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFinGroupingCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFinGroupingCalsavoDataTable(ds.Tables("aaDORDAVIOFinGroupingCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOPaymentModeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOPaymentModeCalsavoDataTable(ds.Tables("aaDORDAVIOPaymentModeCalsavo")))
            End If
            If (Not (ds.Tables("BoAAAGLChartCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAGLChartCalsavoDataTable(ds.Tables("BoAAAGLChartCalsavo")))
            End If
            If (Not (ds.Tables("paaDORDAVIOBankAccountCalsavoSelectByPaymentEntity")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable(ds.Tables("paaDORDAVIOBankAccountCalsavoSelectByPaymentEntity")))
            End If
            If (Not (ds.Tables("paaDORDAVIOPaymentModeCalsavoLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIOPaymentModeCalsavoLookUpDataTable(ds.Tables("paaDORDAVIOPaymentModeCalsavoLookUp")))
            End If
            If (Not (ds.Tables("pBoAAAGLChartCalsavoSelectRecCntBlockCnt")) Is Nothing) Then
                MyBase.Tables.Add(New pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable(ds.Tables("pBoAAAGLChartCalsavoSelectRecCntBlockCnt")))
            End If
            If (Not (ds.Tables("BoAAAGLMapLibraryCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAGLMapLibraryCalsavoDataTable(ds.Tables("BoAAAGLMapLibraryCalsavo")))
            End If
            If (Not (ds.Tables("paaDORDAVIOBankAccountCalsavoSelectBankGL")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable(ds.Tables("paaDORDAVIOBankAccountCalsavoSelectBankGL")))
            End If
            If (Not (ds.Tables("paaDORDAVIOBankAccCalsavoLookupByPaymentEntity")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable(ds.Tables("paaDORDAVIOBankAccCalsavoLookupByPaymentEntity")))
            End If
            If (Not (ds.Tables("pBoAAAGLChartCalsavoSelectForMJ")) Is Nothing) Then
                MyBase.Tables.Add(New pBoAAAGLChartCalsavoSelectForMJDataTable(ds.Tables("pBoAAAGLChartCalsavoSelectForMJ")))
            End If
            If (Not (ds.Tables("spRptDEWithDist")) Is Nothing) Then
                MyBase.Tables.Add(New spRptDEWithDistDataTable(ds.Tables("spRptDEWithDist")))
            End If
            If (Not (ds.Tables("fn_GetTrnAccGLCode")) Is Nothing) Then
                MyBase.Tables.Add(New fn_GetTrnAccGLCodeDataTable(ds.Tables("fn_GetTrnAccGLCode")))
            End If
            If (Not (ds.Tables("fn_GetMstAccGLCode")) Is Nothing) Then
                MyBase.Tables.Add(New fn_GetMstAccGLCodeDataTable(ds.Tables("fn_GetMstAccGLCode")))
            End If
            If (Not (ds.Tables("fn_GetSettAccGLCode")) Is Nothing) Then
                MyBase.Tables.Add(New fn_GetSettAccGLCodeDataTable(ds.Tables("fn_GetSettAccGLCode")))
            End If
            If (Not (ds.Tables("sp_GetMstAccGLCode")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetMstAccGLCodeDataTable(ds.Tables("sp_GetMstAccGLCode")))
            End If
            If (Not (ds.Tables("LorvoVexFeeAccrualTypeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexFeeAccrualTypeCalsavoDataTable(ds.Tables("LorvoVexFeeAccrualTypeCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFinGrouping3Calsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFinGrouping3CalsavoDataTable(ds.Tables("aaDORDAVIOFinGrouping3Calsavo")))
            End If
            If (Not (ds.Tables("BoAAAGLAssetFinGrpCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAGLAssetFinGrpCalsavoDataTable(ds.Tables("BoAAAGLAssetFinGrpCalsavo")))
            End If
            If (Not (ds.Tables("aaDORDAVIOSettlementCodeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOSettlementCodeCalsavoDataTable(ds.Tables("aaDORDAVIOSettlementCodeCalsavo")))
            End If
            If (Not (ds.Tables("sp_GetGLItemCode")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetGLItemCodeDataTable(ds.Tables("sp_GetGLItemCode")))
            End If
            If (Not (ds.Tables("spCreateFeeAccrualJournalPMEOM")) Is Nothing) Then
                MyBase.Tables.Add(New spCreateFeeAccrualJournalPMEOMDataTable(ds.Tables("spCreateFeeAccrualJournalPMEOM")))
            End If
            If (Not (ds.Tables("spCreateFeeAccrualPMEOMPmtJournal")) Is Nothing) Then
                MyBase.Tables.Add(New spCreateFeeAccrualPMEOMPmtJournalDataTable(ds.Tables("spCreateFeeAccrualPMEOMPmtJournal")))
            End If
            If (Not (ds.Tables("pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate")) Is Nothing) Then
                MyBase.Tables.Add(New pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable(ds.Tables("pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate")))
            End If
            If (Not (ds.Tables("spGenAdHocMJ")) Is Nothing) Then
                MyBase.Tables.Add(New spGenAdHocMJDataTable(ds.Tables("spGenAdHocMJ")))
            End If
            If (Not (ds.Tables("aaDORDAVIOBankAccountCalsavoSql")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOBankAccountCalsavoSqlDataTable(ds.Tables("aaDORDAVIOBankAccountCalsavoSql")))
            End If
            If (Not (ds.Tables("LorvoVexFeeAccrualCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexFeeAccrualCalsavoDataTable(ds.Tables("LorvoVexFeeAccrualCalsavo")))
            End If
            If (Not (ds.Tables("LorvoVexFeeAccrualTempTrn")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexFeeAccrualTempTrnDataTable(ds.Tables("LorvoVexFeeAccrualTempTrn")))
            End If
            If (Not (ds.Tables("LorvoVexFeeAccrualTrnHst")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexFeeAccrualTrnHstDataTable(ds.Tables("LorvoVexFeeAccrualTrnHst")))
            End If
            If (Not (ds.Tables("spWrapAccountForceSelling")) Is Nothing) Then
                MyBase.Tables.Add(New spWrapAccountForceSellingDataTable(ds.Tables("spWrapAccountForceSelling")))
            End If
            If (Not (ds.Tables("spCreateWrapFeeAccrualJournal")) Is Nothing) Then
                MyBase.Tables.Add(New spCreateWrapFeeAccrualJournalDataTable(ds.Tables("spCreateWrapFeeAccrualJournal")))
            End If
            If (Not (ds.Tables("LorvoVexWrapFeeAccrualTmpPmt")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexWrapFeeAccrualTmpPmtDataTable(ds.Tables("LorvoVexWrapFeeAccrualTmpPmt")))
            End If
            If (Not (ds.Tables("LorvoVexFeeAccrualEOMTmpPmt")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexFeeAccrualEOMTmpPmtDataTable(ds.Tables("LorvoVexFeeAccrualEOMTmpPmt")))
            End If
            If (Not (ds.Tables("spCreateWrapFeePmtJournal")) Is Nothing) Then
                MyBase.Tables.Add(New spCreateWrapFeePmtJournalDataTable(ds.Tables("spCreateWrapFeePmtJournal")))
            End If
            If (Not (ds.Tables("pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate")) Is Nothing) Then
                MyBase.Tables.Add(New pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable(ds.Tables("pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate")))
            End If
            If (Not (ds.Tables("spAutoWrapFeeSetOff")) Is Nothing) Then
                MyBase.Tables.Add(New spAutoWrapFeeSetOffDataTable(ds.Tables("spAutoWrapFeeSetOff")))
            End If
            If (Not (ds.Tables("LorvoVexWrapFeeAccrualHst")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexWrapFeeAccrualHstDataTable(ds.Tables("LorvoVexWrapFeeAccrualHst")))
            End If
            If (Not (ds.Tables("pGetAutoWrapFeePaymentData")) Is Nothing) Then
                MyBase.Tables.Add(New pGetAutoWrapFeePaymentDataDataTable(ds.Tables("pGetAutoWrapFeePaymentData")))
            End If
            If (Not (ds.Tables("spCreateBankInterestMonthEnd")) Is Nothing) Then
                MyBase.Tables.Add(New spCreateBankInterestMonthEndDataTable(ds.Tables("spCreateBankInterestMonthEnd")))
            End If
            If (Not (ds.Tables("aaDORDAVIOBankAccountCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOBankAccountCalsavoDataTable(ds.Tables("aaDORDAVIOBankAccountCalsavo")))
            End If
            If (Not (ds.Tables("spCreateMarginInterestJournal")) Is Nothing) Then
                MyBase.Tables.Add(New spCreateMarginInterestJournalDataTable(ds.Tables("spCreateMarginInterestJournal")))
            End If
            If (Not (ds.Tables("spCreateFeeAccrualJournal")) Is Nothing) Then
                MyBase.Tables.Add(New spCreateFeeAccrualJournalDataTable(ds.Tables("spCreateFeeAccrualJournal")))
            End If
            If (Not (ds.Tables("LorvoVexWrapFeeAccrualHst_FundList")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexWrapFeeAccrualHst_FundListDataTable(ds.Tables("LorvoVexWrapFeeAccrualHst_FundList")))
            End If
            If (Not (ds.Tables("GetFundBizDateBankBalance")) Is Nothing) Then
                MyBase.Tables.Add(New GetFundBizDateBankBalanceDataTable(ds.Tables("GetFundBizDateBankBalance")))
            End If
            If (Not (ds.Tables("spSELDALIXNonWrapNPRSCashTransfer")) Is Nothing) Then
                MyBase.Tables.Add(New spSELDALIXNonWrapNPRSCashTransferDataTable(ds.Tables("spSELDALIXNonWrapNPRSCashTransfer")))
            End If
            If (Not (ds.Tables("LorvoVexFeeAccrualEOMHst")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexFeeAccrualEOMHstDataTable(ds.Tables("LorvoVexFeeAccrualEOMHst")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub  InitVars()
        Me.InitVars(True)
    End Sub
    
End Class

End Namespace
