' Extends the accounting DataSet with its own XML loading and schema export, so that when an
' instance is rebuilt from XML each known table comes back as its strongly typed table class
' rather than as a plain DataTable. ReadXmlSerializable takes one of two paths. If the payload
' carries a schema, it loads the payload into a scratch DataSet, wraps each recognized table and
' merges the rows in; otherwise it reads straight into this instance. Both paths end by calling
' InitVars. GetSchemaSerializable exports the schema by writing it to an in-memory stream and
' reading it back.
Namespace RS_CALSAVOCommon
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        ''' <summary>
        ''' Runs when the DataSet is deserialized from XML, and the schema serialization mode found
        ''' on the reader decides which path builds the tables. Both paths read from the same
        ''' reader, so it must be positioned at the DataSet payload when this is called.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            ' IncludeSchema means the payload defines its own tables, so they are rebuilt from
            ' that schema. Any other mode relies on the typed tables this instance already has to
            ' give the shape.
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset empties the table collection first; without it, adding a typed table whose
                ' name is already present would make Tables.Add throw a DuplicateNameException.
                Me.Reset
                ' A scratch DataSet takes both schema and rows, so the table names in the payload
                ' can be checked before anything is added to this instance.
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXml(reader)
                ' Each known table name is checked on its own, and a name absent from the payload
                ' is skipped. For example, a payload holding only spRptDEWithDist and
                ' fn_GetTrnAccGLCode ends this sequence with just those two typed tables. They
                ' must be added before Merge, which pairs tables by name and would otherwise
                ' create plain DataTables for them.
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
                ' aaDORDAVIOBankAccountCalsavoSql and aaDORDAVIOBankAccountCalsavo further down
                ' are separate names with separate checks, so a payload may carry either one, both
                ' or neither.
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
                ' Adding a table to this DataSet needs a matching check in this list; a table left
                ' out would still arrive through Merge below, but only as an untyped DataTable.
                If (Not (ds.Tables("LorvoVexFeeAccrualEOMHst")) Is Nothing) Then
                    MyBase.Tables.Add(New LorvoVexFeeAccrualEOMHstDataTable(ds.Tables("LorvoVexFeeAccrualEOMHst")))
                End If
                ' Dataset-level properties are copied from the payload so that name, XML prefix,
                ' namespace, locale and case sensitivity match what was serialized. Locale and
                ' CaseSensitive govern string comparison and sorting on the rows that Merge brings
                ' in.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                ' EnforceConstraints is taken from the payload too, and it is set before Merge, so
                ' this instance carries the serialized setting while the rows arrive.
                Me.EnforceConstraints = ds.EnforceConstraints
                ' With preserveChanges False, incoming values take precedence over any already
                ' held. MissingSchemaAction.Add creates any table or column the typed tables lack
                ' rather than dropping it. A payload table named Extra with no check above would
                ' still end up in Tables after this call, as a plain DataTable.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' InitVars comes only after Merge, once the set of tables is final, and the other
                ' branch keeps the same order.
                Me.InitVars
            Else
                ' Without an embedded schema, ReadXml loads rows directly into the typed tables
                ' already present. No Reset is done on this path, so the existing tables are kept
                ' and filled rather than replaced.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Supplies the DataSet's XML schema as an XmlSchema object by writing the schema out and
        ''' parsing it back, with no file involved.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            ' Passing Nothing as the encoding makes XmlTextWriter fall back to UTF-8 for the
            ' schema text written into the memory stream.
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' Rewinding is required because writing leaves the position at the end of the stream,
            ' where the reader below would find no content to parse.
            stream.Position = 0
            ' With no validation handler passed, a schema error found while parsing is raised as
            ' an exception instead of going to a callback, so a malformed schema fails this call.
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' The parameterless form is what both ReadXmlSerializable branches call after their tables
        ''' are loaded.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars()
            ' Forwards to the Boolean overload with True, so every caller of this form passes the
            ' same argument and none can choose the other value through it.
            Me.InitVars(true)
        End Sub
        
    End Class
    
End Namespace
