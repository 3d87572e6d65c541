' Rebuilds this typed data set from XML and reports its schema as an XmlSchema object. When the
' incoming XML embeds its own schema, ReadXmlSerializable reads it into a separate DataSet and
' recreates each recognised table as its typed table class. It then copies the set-wide settings,
' merges the rows in and finishes with InitVars. Without an embedded schema it reads straight into
' the tables this instance already holds. GetSchemaSerializable writes the current schema to
' memory and parses it back, and the parameterless InitVars forwards True to the Boolean overload.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_CALSAVOBond

    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' DataSet calls this override while deserialising itself as XML, and the mode read from
        ''' the reader decides which branch runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
            ' Only IncludeSchema takes the rebuild path, because only then does the payload carry
            ' table definitions of its own. In the other mode the XML is expected to fit the
            ' tables this instance already defines.
            If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset empties the table collection first. Without it, adding typed tables whose
                ' names already exist in Tables would fail as duplicates, and old rows would mix
                ' with the incoming ones.
                Me.Reset()
                ' The separate untyped DataSet lets the whole payload, schema and rows, be read
                ' once and then inspected by table name before anything is added here.
                Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
                ds.ReadXml(reader)
                ' Each table is optional: a name the payload does not contain is skipped. After a
                ' round trip, this instance holds only the tables the XML carried, not every table
                ' the class knows.
                If (Not (ds.Tables("aaDORDAVIOAssetClassCalsavo")) Is Nothing) Then
                    ' The typed table is added before the merge so that Merge finds it by name and
                    ' fills it. It must not create a plain DataTable in its place.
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
                ' Names are matched exactly as written here. A payload table under any other name
                ' gets no typed counterpart and arrives through the merge's
                ' MissingSchemaAction.Add as an ordinary DataTable.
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
                ' The order of these checks is the order in which the typed tables join Tables.
                ' Swapping two blocks changes table indexes but not which tables are present.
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
                ' For instance, XML holding only the accrual-history table and the bank account
                ' table ends up with exactly those two typed tables. Every other check here finds
                ' Nothing and adds nothing.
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
                ' The bank account table is checked separately from its Sql-suffixed sibling
                ' further up. Each name maps to its own typed class even though the names share a
                ' stem.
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
                ' This is the last recognised name. Any table in the payload that none of these
                ' checks cover is still brought in by the merge below, but untyped.
                If (Not (ds.Tables("LorvoVexFeeAccrualEOMHst")) Is Nothing) Then
                    MyBase.Tables.Add(New LorvoVexFeeAccrualEOMHstDataTable(ds.Tables("LorvoVexFeeAccrualEOMHst")))
                End If
                ' Set-wide properties come from the loaded payload rather than keeping this
                ' instance's values, so a later write produces the same naming and namespace the
                ' XML arrived with.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                ' Locale and CaseSensitive govern string comparison, sorting and filtering inside
                ' the tables. They are copied before the merge so that merged rows are compared
                ' under the payload's rules.
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                ' EnforceConstraints is taken from the payload too, so the merged data is held to
                ' whatever constraint setting it was written with.
                Me.EnforceConstraints = ds.EnforceConstraints
                ' With preserveChanges False, the incoming values are taken as given.
                ' MissingSchemaAction.Add lets columns or tables the typed definitions lack be
                ' created rather than dropped. Since Reset ran first, no existing rows compete
                ' with the merge.
                Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
                ' InitVars runs only after the collection is complete, so anything it picks up
                ' from Tables sees the tables added and filled above.
                Me.InitVars()
            Else
                ' With no embedded schema, the rows go straight into the tables already defined on
                ' this instance. There is no Reset, so existing contents are not cleared first.
                Me.ReadXml(reader)
                ' InitVars is called on this branch as well, so both paths end in the same state
                ' before the method returns.
                Me.InitVars()
            End If
        End Sub

        ''' <summary>
        ''' The schema returned here is built from this instance's current tables, so it reflects
        ''' whatever ReadXmlSerializable or other code last put in Tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
            ' A MemoryStream serves as the buffer between writing and reading, so the schema never
            ' leaves the process.
            Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8 without a byte order
            ' mark, which XmlTextReader reads back without an explicit encoding.
            Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
            ' The stream is rewound after writing. Without this, the reader would start at the end
            ' of the buffer and find no schema to parse.
            stream.Position = 0
            ' With Nothing as the validation handler, XmlSchema.Read throws on a schema error
            ' instead of reporting it through a callback, so a bad schema surfaces as an exception
            ' here.
            Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
        End Function

        ''' <summary>
        ''' The parameterless form exists so that callers such as ReadXmlSerializable need not pass
        ''' an argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars()
            ' Always passes True. The Boolean overload receives that value, and no caller in this
            ' file ever passes False.
            Me.InitVars(True)
        End Sub
    End Class
End Namespace
