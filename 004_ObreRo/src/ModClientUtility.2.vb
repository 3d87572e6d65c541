Imports DevExpress.XtraEditors.Repository
Imports System.Data.SqlClient
Imports PelnoVik
Imports DevExpress.XtraNavBar

Imports FendarenCommonLib.Common
Imports System.Deployment
Imports DevExpress.XtraGrid.Columns

Partial Module ModClientUtility


    ''' <summary>
    ''' Fills a lookup combo control according to a lookup kind named by v_sItemName. Each Select
    ''' Case branch supplies a default pipe-delimited column list, captions and widths, names a
    ''' source table, view, join or SQL function expression, and may add a filter. It then fetches
    ''' rows through FendarenServices.UtilityService.GetLookUpData and passes the returned table,
    ''' the same three strings and the value and display positions to SetCMB, which binds them to
    ''' v_ObjCtrl. A kind with no matching branch leaves the control untouched. Some branches read
    ''' the current company or current user, so those must be set before the call.
    ''' </summary>
    Friend Sub QuickCMBLoad(ByVal v_sItemName As String, ByVal v_ObjCtrl As Object, Optional ByVal v_sKey As String = Nothing, Optional ByVal v_sCriteria As String = Nothing, _
                            Optional ByVal ov_sStrCol As String = Nothing, Optional ByVal ov_sStrColName As String = Nothing, Optional ByVal ov_sStrColWidth As String = Nothing, _
                            Optional ByVal ov_iValueCol As Integer = 0, Optional ByVal ov_iDisplayCol As Integer = 1)

        ' A new empty typed table gives the variable a value before the Select runs. Every
        ' matching branch replaces it with the table GetLookUpData returns. When no branch
        ' matches, the empty table is never passed to SetCMB and is simply dropped.
        Dim dtDataSource As New RS_UtilityService.dsCALSAVOGeneral.GeneralLookUpDataTable

        ' The item name is upper-cased before matching, so "fundsdf", "FundSdf" and "FUNDSDF" all
        ' reach the same branch. Any new Case label must therefore be written in upper case, or it
        ' can never match. A Nothing item name fails on the ToUpper call before any branch runs. A
        ' name with no Case issues no query and changes nothing.
        Select Case UCase(v_sItemName.ToUpper)
            ' This branch lists users. Its filter is fixed text, so whatever the caller passes in
            ' v_sCriteria has no effect here.
            Case "USERSDF"

                ' Len returns 0 for both Nothing and an empty string, so either one triggers the
                ' default. Columns, captions and widths are defaulted separately. A caller who
                ' passes a three-column list but no captions still gets this two-entry caption
                ' list. Entries line up by position: U_ID gets caption "User ID" and width 100,
                ' and FirstName gets "First Name" and width 250.
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "U_ID|FirstName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "User ID|First Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                ' Rows whose Active value is the text 'False' are left out. Under SQL comparison
                ' rules, a row whose Active is NULL also fails the <> test and is dropped. v_sKey
                ' is passed through unchanged, here and in every other branch.
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "_User", v_sKey, " Active <> 'False'")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch lists funds for the current company only. ALLFUNDSDF further down
            ' applies the same ShadowFlag rule to the plain fund source without a company
            ' restriction.
            Case "FUNDSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qFundCode|FundName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Fund Code|Fund Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                ' The source is a table-valued function call built by concatenating
                ' g_CurrentCompanyID, so the company must be set first. A company ID of ABC gives
                ' dbo.fn_GetFundListByCompany('ABC'). ShadowFlag=0 always applies. A non-empty
                ' caller criterion is joined with And, so "qFundType=1" yields " ShadowFlag=0 And
                ' qFundType=1". Nothing also compares equal to "" here, so it adds nothing.
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "dbo.fn_GetFundListByCompany('" & g_CurrentCompanyID & "')", v_sKey, " ShadowFlag=0 " & IIf(v_sCriteria = "", "", "And " & v_sCriteria))
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch reads the counterparty source with no type restriction. The caller's
            ' criterion, possibly Nothing, is passed through as written, so it must already be a
            ' complete SQL condition.
            Case "BROKERSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCPCode|CPName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Broker Code|Broker Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOCounterPartyCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch admits two counterparty type numbers, 1 and 3. CP_BROKER and
            ' CP_BROKER_FI below each admit only one of these.
            Case "EQTBROKERSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCPCode|CPName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Broker Code|Broker Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                ' The two type tests are in parentheses so that an appended caller criterion
                ' applies to both types. With v_sCriteria "Inactive = 0" the filter becomes "
                ' (qCPType=1 OR qCPType = 3) And Inactive = 0". Without the parentheses, SQL's
                ' higher precedence for AND would attach the criterion to the type 3 test alone.
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOCounterPartyCalsavo", v_sKey, " (qCPType=1 OR qCPType = 3) " & IIf(Len(v_sCriteria) > 0, "And " & v_sCriteria, ""))
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch is the unfiltered counterparty list under counterparty captions.
            ' COUNTERPARTYSDF, despite its similar name, is grouped further down with CUSTODIANSDF
            ' and restricted to qCPType 4.
            Case "COUNTERPARTYSDF_FULL"

                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCPCode|CPName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Counter Party |Counter Party Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                ' The criterion is passed as raw SQL. With Nothing or an empty string,
                ' GetLookUpData receives no extra condition from this branch.
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOCounterPartyCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' The CP_ branches from here on read the same counterparty source with the same
            ' default columns. They differ only in the fixed qCPType number and the caption of the
            ' code column: CP_BROKER fixes 1, CP_FI 2, CP_BROKER_FI 3, CP_CUSTODIAN_TRUSTEE 4,
            ' CP_CLA 5, CP_TENANT 6 and CP_VALUER 7.
            Case "CP_BROKER"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCPCode|CPName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Broker Code|Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                ' Len decides whether the caller's criterion is appended, and it treats Nothing as
                ' empty. With no criterion the filter is just " qCPType=1 ". With "qCPCode LIKE
                ' 'A%'" it becomes " qCPType=1 And qCPCode LIKE 'A%'". The leading and trailing
                ' spaces keep the appended And separated from the number.
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOCounterPartyCalsavo", v_sKey, " qCPType=1 " & IIf(Len(v_sCriteria) > 0, "And " & v_sCriteria, ""))
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch fixes qCPType 2 and captions the code column "Financial Institution".
            ' The caller's criterion is appended with And, as in CP_BROKER.
            Case "CP_FI"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCPCode|CPName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Financial Institution|Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOCounterPartyCalsavo", v_sKey, " qCPType=2 " & IIf(Len(v_sCriteria) > 0, "And " & v_sCriteria, ""))
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch fixes qCPType 3, one of the two values EQTBROKERSDF admits together. Its
            ' caption is the generic "CP Code".
            Case "CP_BROKER_FI"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCPCode|CPName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "CP Code|Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOCounterPartyCalsavo", v_sKey, " qCPType=3 " & IIf(Len(v_sCriteria) > 0, "And " & v_sCriteria, ""))
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch fixes qCPType 4. CUSTODIANSDF and COUNTERPARTYSDF return the same rows
            ' under different captions.
            Case "CP_CUSTODIAN_TRUSTEE"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCPCode|CPName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "CP Code|Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOCounterPartyCalsavo", v_sKey, " qCPType=4 " & IIf(Len(v_sCriteria) > 0, "And " & v_sCriteria, ""))
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch fixes qCPType 6, captioned as tenant codes. TENANTPDF further down reads
            ' a separate tenant source instead of the counterparty source.
            Case "CP_TENANT"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCPCode|CPName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Tenant Code|Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOCounterPartyCalsavo", v_sKey, " qCPType=6 " & IIf(Len(v_sCriteria) > 0, "And " & v_sCriteria, ""))
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch fixes qCPType 7, captioned as valuer codes. An optional caller criterion
            ' is appended with And.
            Case "CP_VALUER"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCPCode|CPName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Valuer Code|Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOCounterPartyCalsavo", v_sKey, " qCPType=7 " & IIf(Len(v_sCriteria) > 0, "And " & v_sCriteria, ""))
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Two item names share this branch, so both return qCPType 5 rows captioned "CLA
            ' Code". Changing this branch changes both lookups.
            Case "CP_CLA", "SBLCOUNTERPARTYSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCPCode|CPName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "CLA Code|Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOCounterPartyCalsavo", v_sKey, " qCPType=5 " & IIf(Len(v_sCriteria) > 0, "And " & v_sCriteria, ""))
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Both names fix qCPType 4, the same rows as CP_CUSTODIAN_TRUSTEE, with custodian
            ' captions. COUNTERPARTYSDF is therefore narrower than COUNTERPARTYSDF_FULL, which
            ' applies no type filter.
            Case "CUSTODIANSDF", "COUNTERPARTYSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCPCode|CPName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Custodian Code|Custodian Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOCounterPartyCalsavo", v_sKey, " qCPType=4 " & IIf(Len(v_sCriteria) > 0, "And " & v_sCriteria, ""))
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch lists currencies. Any caller criterion is passed through as raw SQL; if
            ' none is given the whole source is listed.
            Case "CURRENCYSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCurrencyCode|CurrencyName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Currency Code|Currency Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOCurrencyCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Transaction codes can be narrowed to one product type. Here v_sCriteria holds a
            ' plain value, not a SQL condition.
            Case "TRANCODESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qTrnCode|TrnDesc"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Transaction Code| Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                ' The value is wrapped in quotes after each single quote is doubled, so O'X
                ' becomes qProductType='O''X' and stays one SQL literal. For example, EQT gives "
                ' qProductType='EQT' ". An empty or Nothing value sends an empty filter instead of
                ' a comparison.
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOTransactionCALSAVO", v_sKey, IIf(Len(v_sCriteria) > 0, " qProductType='" & Replace(v_sCriteria, "'", "''") & "' ", ""))
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            Case "EXCHANGESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qExchgCode|ExchgName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Exchange Code| Exchange Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOExchangeCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch reads the same source and columns as ASSETACCCODESDF further down. The
            ' differences are the caption "Account Type" and that this branch forwards the
            ' caller's criterion while ASSETACCCODESDF does not.
            Case "ACCOUNTTYPESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qAssetAccType|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Account Type| Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "BoAAAGLAssetCodeCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Asset classes are narrowed by a product-type value using the same quoting rule as
            ' TRANCODESDF. An empty value lists every class.
            Case "ASSETCLASSSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qAssetClass|AssetClassDesc"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Asset Class | Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOAssetClassCalsavo", v_sKey, IIf(Len(v_sCriteria) > 0, " qProductType='" & Replace(v_sCriteria, "'", "''") & "' ", ""))
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch lists countries. The qCountryID shown here is the kind of value STATESDF
            ' expects as its criterion.
            Case "COUNTRYSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCountryID|CountryName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Country ID | Country Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOCountryCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Only one column is defaulted, so the caption and width lists each have a single
            ' entry. The caller's criterion is passed through raw.
            Case "CDSSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCDSAcc"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Account No."
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaAAACDSCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Three columns line up with three captions and three widths. qCDSAcc gets caption
            ' "CDS Account" and width 200, then qCPCode at 100, then qFundCode at 100.
            Case "CDSBROKERSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCDSAcc|qCPCode|qFundCode"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "CDS Account | Broker Code | (Fund Code)"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "200|100|100"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaAAACDSBrokerCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch reads the same source as CDSBROKERSDF but puts qCPCode first. With the
            ' default value position 0, the broker code becomes the value instead of the CDS
            ' account. Widths stay in the order 200|100|100, so the widest slot now holds the
            ' broker code.
            Case "CDSBROKERSDFBYFUND"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCPCode|qCDSAcc|qFundCode"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Broker Code | CDS Account | (Fund Code)"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "200|100|100"
                ' v_sCriteria is a single fund code here, not SQL. Single quotes are doubled and
                ' the code is compared with qFundCode: F1 gives " qFundCode='F1' ". An empty value
                ' lists every row.
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaAAACDSBrokerCalsavo", v_sKey, IIf(Len(v_sCriteria) > 0, " qFundCode='" & Replace(v_sCriteria, "'", "''") & "' ", ""))
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' STOCKCYCLE and FUNDCYCLE issue identical queries against the same cycle source, with
            ' the narrow 25|100 widths. Any difference between them must come from the caller's
            ' criterion.
            Case "STOCKCYCLE"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCycle|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Cycle ID | Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "25|100"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "_aaDORDAVIOCycleCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch is identical to STOCKCYCLE: same source, columns, captions and widths,
            ' with the criterion passed through raw.
            Case "FUNDCYCLE"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCycle|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Cycle ID | Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "25|100"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "_aaDORDAVIOCycleCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch is the general security list with the caller's criterion applied raw.
            ' CURSTOCKSDF, CAPSTOCKSDF and PROSTOCKSDF further down read the same source with
            ' fixed filters instead.
            Case "STOCKSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qStockCode|StockName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Stock ID | Stock Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOSecurityCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Derivative types are read with an optional raw criterion.
            Case "DERTYPESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qDerType|DerTypeDesc"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Derivative Type | Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDerTypeCALSAVO", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Five custodian columns are requested and each gets its own caption and a width of
            ' 100. No criterion argument is passed, so v_sCriteria has no effect in this branch.
            Case "CUSTSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCPCode|qFundCode|qCountryID|SettCurrency|qSettCode"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Broker Code | FundCode|Country ID|Settlement Currency| Settlement Code"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|100|100|100|100"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOCustodianCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch lists every settlement code without a type filter. The branches after it
            ' narrow the same source by qSettleType.
            Case "SETTCODESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qSettleCode|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Settlement Code|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOSettlementCodeCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch and the next nine read the same settlement-code source with the same
            ' default columns and captions. They differ only in the one qSettleType code admitted
            ' besides 'N/A'. Because every list also admits 'N/A', a row of that type appears in
            ' all ten. The filters are fixed, so v_sCriteria is ignored throughout.
            Case "BROKERAGEFEECODESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qSettleCode|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Settlement Code|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                ' For example, a row whose qSettleType is 'BRO' or 'N/A' is kept, and a row typed
                ' 'STM' is dropped from this list but kept by STAMPDUTYCODESDF.
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOSettlementCodeCalsavo", v_sKey, " qSettleType IN ('BRO','N/A')")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This list admits 'STM' alongside 'N/A'.
            Case "STAMPDUTYCODESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qSettleCode|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Settlement Code|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOSettlementCodeCalsavo", v_sKey, " qSettleType IN ('STM','N/A')")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This list admits 'CLR' alongside 'N/A'.
            Case "CLEARINGFEECODESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qSettleCode|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Settlement Code|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOSettlementCodeCalsavo", v_sKey, " qSettleType IN ('CLR','N/A')")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This list admits 'SC' alongside 'N/A'. IN compares whole values, so 'SC' does not
            ' also admit codes that merely start with those letters.
            Case "SOFTCOMMCODESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qSettleCode|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Settlement Code|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOSettlementCodeCalsavo", v_sKey, " qSettleType IN ('SC','N/A')")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This list admits 'VAT' alongside 'N/A'.
            Case "VATCODESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qSettleCode|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Settlement Code|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOSettlementCodeCalsavo", v_sKey, " qSettleType IN ('VAT','N/A')")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This list admits 'ST' alongside 'N/A'. As with 'SC', a longer code such as 'STM' is
            ' not matched.
            Case "SALESTAXCODESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qSettleCode|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Settlement Code|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOSettlementCodeCalsavo", v_sKey, " qSettleType IN ('ST','N/A')")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This list admits 'TL' alongside 'N/A'.
            Case "TRANSLEVYCODESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qSettleCode|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Settlement Code|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOSettlementCodeCalsavo", v_sKey, " qSettleType IN ('TL','N/A')")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This list admits 'FA' alongside 'N/A'.
            Case "FEEACCRUALCODESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qSettleCode|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Settlement Code|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOSettlementCodeCalsavo", v_sKey, " qSettleType IN ('FA','N/A')")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This list admits 'TR' alongside 'N/A'. A row typed 'TRF' belongs to
            ' TRADINGFEECODESDF, not here.
            Case "TRUSTEEFEECODESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qSettleCode|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Settlement Code|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOSettlementCodeCalsavo", v_sKey, " qSettleType IN ('TR','N/A')")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This list admits 'TRF' alongside 'N/A'. It is the last of the settlement-type
            ' branches.
            Case "TRADINGFEECODESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qSettleCode|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Settlement Code|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOSettlementCodeCalsavo", v_sKey, " qSettleType IN ('TRF','N/A')")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Issuers are read without a filter, and the 50|100 widths are narrower than the
            ' common 100|250. v_sCriteria is not forwarded.
            Case "ISSUERSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qIssuerCode|IssuerName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Issuer Code| Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "50|100"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOIssuerCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Issuer groups follow the same pattern as ISSUERSDF: no filter and narrow widths.
            Case "ISSUERGRPSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qIssuerGrpCode|IssuerGrpName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Issuer Group Code| Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "50|100"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOIssuerGrpCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' SG1, IDSOURCE, CASHFLAG, FUNDCATEGORY, BOARD and GENERALSTATICSDF all read one
            ' validation source. Each picks its rows with a fixed qFieldName value, so adding
            ' another validation list means adding a branch with a new qFieldName.
            Case "SG1"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qValidGroup|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "SG1 Code| Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "50|100"
                ' The qFieldName literal is matched against stored data, not against the item
                ' name. Whether 'SG1' matches differently cased stored text depends on the
                ' database collation.
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOGrpValidationCalsavo", v_sKey, " qFieldName = 'SG1'")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            Case "IDSOURCE"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qValidGroup|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "ID Source| Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "50|100"
                ' The stored field name is 'IDSource', not the upper-case item name IDSOURCE. The
                ' upper-casing at the top of the Select affects only the item name, never these
                ' literals.
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOGrpValidationCalsavo", v_sKey, " qFieldName = 'IDSource'")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Sector rows are read unfiltered, with narrow widths.
            Case "KLSESECTOR"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qKLSESector|SectorName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Sector ID| Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "50|100"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOSectorKLSECalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Bond securities are read from a view, with the caller's criterion passed through
            ' raw.
            Case "BNDSECURITYPDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qStockCode|StockName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "StockCode| StockName"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "v_aaBndSecPdf", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch returns the same columns as BNDSECURITYPDF but reads a holdings view.
            ' Callers get only codes present in that view and may narrow them further with a raw
            ' criterion.
            Case "BNDSECURITYPDF_HOLDING"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qStockCode|StockName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "StockCode| StockName"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "v_aaBndSec_LorvoVexPositionMstHst", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Equity securities are read from a view with a raw criterion.
            ' EQTSECURITYPDFBYEXCHANGE further down reads the same view with a fixed exchange and
            ' Inactive filter.
            Case "EQTSECURITYPDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qStockCode|StockName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Stock Code| Stock Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "v_aaEqtSecPdf", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Cash securities come from a view shared with FRXSECURITYPDF. The two branches are
            ' told apart only by the product type in the filter.
            Case "CSHSECURITYPDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qStockCode|StockName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "StockCode| StockName"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                ' The caller's criterion is appended directly after the closing quote with no
                ' separator. It must therefore begin with its own connective: " AND Inactive = 0"
                ' gives "qProductType = 'CSH' AND Inactive = 0".
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "v_aaCshSecPdf", v_sKey, "qProductType = 'CSH'" & v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Derivative securities come from a view, with the caller's criterion passed through
            ' raw.
            Case "DERSECURITYPDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qStockCode|StockName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "StockCode| StockName"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "v_aaDerSecurityPdf", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch reads the same view as CSHSECURITYPDF, fixed to product type 'FRX'. Any
            ' caller criterion has no effect.
            Case "FRXSECURITYPDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qStockCode|StockName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "StockCode| StockName"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "v_aaCshSecPdf", v_sKey, "qProductType = 'FRX'")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch lists the general-ledger chart with every chart attribute requested.
            Case "GLCHARTSDF"
                ' Eleven columns are requested so their values are present in the returned table.
                ' Only the first two, qGLCode and Description, have default captions and widths.
                ' GLCHARTSDFNOBLOCK further down requests just those two columns.
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qGLCode|Description|MapGL|ValuationGL|TBType|qRptGrpID|qRptGrp1ID|qRptGrp2ID|CashFlag|BlockFlag|ExpFlag"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "GLCode| Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|100"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "BoAAAGLChartCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch selects validation rows whose qFieldName is 'CashFlag'.
            Case "CASHFLAG"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qValidGroup|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Cash Flag| Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "50|100"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOGrpValidationCalsavo", v_sKey, " qFieldName = 'CashFlag'")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' The stored field name is 'FundCat', shorter than the item name FUNDCATEGORY. The
            ' literal must match the data, not the Case label.
            Case "FUNDCATEGORY"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qValidGroup|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Fund Category | Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "50|100"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOGrpValidationCalsavo", v_sKey, " qFieldName = 'FundCat'")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Report groupings are read unfiltered. FINGROUPING3CALSAVO further down reads a third
            ' grouping level from its own source.
            Case "FINGROUPINGSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qRptGrpID|RptGrpDesc"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Financial Report Grouping ID|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOFinGroupingCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Internal sector rows are read unfiltered, with narrow widths.
            Case "INTERNALSECTOR"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qIntSector|SectorName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Sector ID| Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "50|100"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOSectorInternalCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Investment types are read without a filter, and v_sCriteria is not forwarded.
            Case "INVESTMENTTYPE"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qInvType|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Investment Type| Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOInvestmentTypeCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' The four rating columns are captioned with their own column names. With default
            ' positions, qRank is the value and RAMRate is the displayed text.
            Case "BNDRATING"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qRank|RAMRate|MARCRate|RatingUsed"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "qRank| RAMRate | MARCRate | RatingUsed"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "50|75|75|75"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "FoBndRatingPdf", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch reads the same rating source as BNDRATING but puts RatingUsed first.
            ' With default positions the rating text becomes the value and qRank the display, the
            ' reverse of BNDRATING.
            Case "BNDRATINGSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "RatingUsed|qRank"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "RatingUsed|qRank"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "75|50"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "FoBndRatingPdf", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Bond types are read unfiltered.
            Case "BNDTYPE"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qBondType|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Bond Type | Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaBndTypePdf", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch returns custodian codes for bond screens.
            Case "BNDCUSTODIAN"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCPCode|CPName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Custodian Code | Custodian Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                ' SQL evaluates AND before OR, so the filter reads (qCPType = '4' AND Inactive =
                ' '0') OR qCPCode = 'N/A'. The N/A row is therefore returned whatever its type or
                ' Inactive value. The caller's criterion is not used.
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOCounterPartyCalsavo", v_sKey, "qCPType = '4' AND Inactive = '0' OR qCPCode = 'N/A'")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch returns trustees for bond screens.
            Case "BNDTRUSTEE"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCPCode|CPName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Trustee | Trustee Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                ' Only Inactive = '0' is tested, with no qCPType condition. Every active
                ' counterparty is listed under trustee captions.
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOCounterPartyCalsavo", v_sKey, "Inactive = '0'")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Stock codes come from a position history view, with a raw criterion. The caller
            ' typically narrows them, since the view is not filtered here.
            Case "STOCKCODE"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qStockCode|StockName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "StockCode | Stock Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "v_LorvoVexPositionMstHst", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' With default positions, qMasterID is the value and UnitFaceValue the displayed text.
            ' The wide 250 slot belongs to the ID. The raw criterion selects which master rows
            ' appear.
            Case "MASTERID"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qMasterID|UnitFaceValue"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "MasterID|UnitFaceValue"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "250|100"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "LorvoVexPositionMstHst", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Limit types are read unfiltered.
            Case "LIMITTYPESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qLimitType|LimitTypeDescription"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Limit Type | Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "_LimitTypeCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Limit attributes are read unfiltered.
            Case "LIMITATTRIBUTESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qLimitAttribute|AttributeDescription"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Limit Attribute | Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "_LimitAttributeCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Product types are read with an optional raw criterion.
            Case "PRODUCTTYPESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qProductType|ProductTypeDesc"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Type | Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOProductTypeCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch lists a restricted subset of cash types. CSHTYPESDF_CREATE lists the
            ' same source unrestricted.
            Case "CSHTYPESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCshType|CshTypeDesc"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Cash Type | Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                ' NOT LIKE 'C%' drops every code beginning with C, and NOT IN drops the two listed
                ' codes. So 'CAB' and 'RDR' are excluded while 'RXX' is kept. A NULL qCshType also
                ' fails both tests and is dropped.
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaCshTypeCalsavo", v_sKey, "qCshType not like 'C%' And qCshType NOT IN ('RDR','RER')")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch uses the same source, columns and captions as CSHTYPESDF but no filter,
            ' so the codes excluded there appear here.
            Case "CSHTYPESDF_CREATE"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCshType|CshTypeDesc"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Cash Type | Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaCshTypeCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Cash counterparties are read unfiltered, with the counterparty code as the default
            ' value.
            Case "CSHCPPDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCPCode|CshCP"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "CP Code | Cash CP"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaCshCounterPartyPdf", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch selects validation rows whose qFieldName is 'BOARD'.
            Case "BOARD"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qValidGroup|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Board | Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "50|100"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOGrpValidationCalsavo", v_sKey, " qFieldName = 'BOARD'")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Description is listed first, so with default positions the description becomes the
            ' value and qValidGroup the display.
            Case "GENERALSTATICSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "Description|qValidGroup"
                ' Captions apply by position, so the Description column is captioned "Table" and
                ' qValidGroup is captioned "Description".
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Table | Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|50"
                ' This branch selects validation rows whose qFieldName is 'GENERALSTATIC'.
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOGrpValidationCalsavo", v_sKey, " qFieldName = 'GENERALSTATIC'")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Equity stock types are read unfiltered.
            Case "EQTTYPEPDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qStockType|StockTypeDesc"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Stock Type | Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaEqtTypePdf", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Companies are read unfiltered. This list does not depend on g_CurrentCompanyID,
            ' unlike FUNDSDF.
            Case "COMPANYSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCompanyID|CompanyName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Company ID | Company Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOCompanyCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Counterparty groups are read unfiltered.
            Case "CPGROUPSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCPGroup|GroupDesc"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "CP Group | Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOCounterPartyGroupCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Counterparty types are read unfiltered. The qCPType numbers used by the CP_ branches
            ' are values in this source.
            Case "CPTYPESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCPType|CPTypeDesc"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "CP Type | Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOCounterPartyTypeCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Financial institutions come from their own source, not from the counterparty source
            ' read by CP_FI.
            Case "FINANCIALINSTITUTIONSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qFinancialInst|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Financial Institution Code | Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOFinancialInstCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' States are always filtered by a parent country.
            Case "STATESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qStateID|StateName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "State ID | State Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "50|100"
                ' The filter is applied even when no criterion is given. The doubled-quote value
                ' is compared with qCountryID, so MY gives " qCountryID = 'MY'". A Nothing
                ' criterion concatenates as empty text, so the comparison is against an empty
                ' literal.
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOStateCalsavo", v_sKey, " qCountryID = '" & Replace(v_sCriteria, "'", "''") & "'")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Cities are filtered by a parent state, in the same way as STATESDF. A state picked
            ' from a STATESDF list can be passed here as the criterion.
            Case "CITYSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCityID|CityName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "City ID | City Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "50|100"
                ' The state ID is quoted with single quotes doubled, and the comparison is always
                ' applied, whatever the caller's criterion is.
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOCityCalsavo", v_sKey, " qStateID = '" & Replace(v_sCriteria, "'", "''") & "'")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Cash counterparty types are read unfiltered.
            Case "CSHCPTYPEPDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCshCPType|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Cash CP Type | Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaCshCounterPartyTypePdf", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Report attribute types are read unfiltered.
            Case "REPORTATTRIBUTETYPESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qRptAttribute|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Report Attribute Type | Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIORptAttributeTypeCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' LIKE 'CUR%' keeps only stock codes that start with CUR, so CUR01 is listed and XCUR
            ' is not. v_sCriteria has no effect.
            Case "CURSTOCKSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qStockCode|StockName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Stock ID | Stock Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOSecurityCalsavo", v_sKey, " qStockCode like 'CUR%' ")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch reads the same security source, keeping codes that start with CAP.
            Case "CAPSTOCKSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qStockCode|StockName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Stock ID | Stock Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOSecurityCalsavo", v_sKey, " qStockCode like 'CAP%' ")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch returns the same rows as PROPERTYSDF, qProductType 'PRO', with the same
            ' captions. Only the spacing inside the filter text differs.
            Case "PROSTOCKSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qStockCode|StockName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Property Code | Property Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOSecurityCalsavo", v_sKey, " qProductType = 'PRO' ")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Nominee codes are read from their own source under payment entity captions.
            Case "PAYMENTENTITYSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qNomineeCode|NomineeDesc"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Nominee Code|Nominee Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIONomineeCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Managers are read unfiltered.
            Case "MANAGERSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qManagerCode|ManagerName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Manager Code|Manager Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOMngCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Fund types are read unfiltered.
            Case "FUNDTYPESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qFundType|FundTypeDesc"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Fund Type|Fund Type Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOFundTypeCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Index types are read with an optional raw criterion.
            Case "INDEXTYPESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qIndexType|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Index Type|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOIndexTypeCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Index benchmarks are read unfiltered from their own source. BENCHMARKSDF uses a
            ' different source.
            Case "INDEXSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qIndexBenchmark|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Index Benchmark|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "LorvoVexIndexCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Benchmark codes are read with an optional raw criterion.
            Case "BENCHMARKSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qBenchmarkCode|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Benchmark Code|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOBenchmarkCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Cash counterparty groups are read unfiltered.
            Case "CSHCOUNTERPARTYGROUP"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCshCPGroup|CshCPGroupDesc"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Cash CP Group|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "FoCshValidCPGroupPdf", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch lists fund groups available to the current user.
            Case "FUNDGRPSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qFundGrpCode|FundGrpName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Fund Group Code|Fund Group Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                ' The source is a function call built from SecurityManager.CurrentUser.U_ID, so a
                ' user must be signed in before this runs. A user ID of u1 gives
                ' dbo.fn_GetFundGrpListByUser('u1'). No filter is forwarded.
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "dbo.fn_GetFundGrpListByUser('" & SecurityManager.CurrentUser.U_ID & "')", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            Case "FUNDGRPSDF_OMNIBUS"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qFundGrpCode|FundGrpName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Fund Group Code|Fund Group Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                ' Groups whose FundGrpType is 'N/A' are excluded. Unlike FUNDGRPSDF, this list is
                ' not tied to the current user.
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOFundGrpCalsavo", v_sKey, " FundGrpType <> 'N/A' ")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Compliance fund groups come from a limit source of their own, unfiltered.
            Case "LIMIT_FUNDGRPSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qFundGrpCode|FundGrpName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Compliance Fund Group Code|Compliance Fund Group Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "_Limit_FundGrpCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch returns the chart of accounts with blocked accounts removed.
            Case "GLCHARTSDFNOBLOCK"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qGLCode|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "GL Code|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                ' Only rows with BlockFlag = 0 are kept, and just code and description are
                ' requested. The rest of the GLCHARTSDF column set is not fetched.
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "BoAAAGLChartCalsavo", v_sKey, " BlockFlag = 0 ")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch reads the cycle source used by STOCKCYCLE, restricted by a fixed
            ' qFieldName value.
            Case "CYCLESEQ"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCycle|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Cycle | Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "50|100"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "_aaDORDAVIOCycleCalsavo", v_sKey, " qFieldName = 'qCycle'")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Strategies are read unfiltered.
            Case "STRATEGYSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qStrategyCode|StrategyName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Strategy Code|Strategy Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOStrategyCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Three columns line up with three captions and the widths 75, 100 and 250.
            Case "PERMISSIONITEM"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qItemID|ItemName|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Item ID|Item Name|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "75|100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "_PermissionItem", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Representatives are captioned as PCM ID and PCM Name.
            Case "REPRESENTATIVESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qRepresentativeID|RepresentativeName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "PCM ID|PCM Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIORepresentativeCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)


            ' This branch lists equity securities for one exchange.
            Case "EQTSECURITYPDFBYEXCHANGE"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qStockCode|StockName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Stock Code| Stock Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                ' v_sCriteria is an exchange value, quoted with single quotes doubled, and only
                ' rows with Inactive = 0 are kept. X1 gives " Exchange = 'X1' AND Inactive = 0 ".
                ' The filter is applied even when no exchange is given.
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "v_aaEqtSecPdf", v_sKey, " Exchange = '" & Replace(v_sCriteria, "'", "''") & "' AND Inactive = 0 ")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Enquiries are read unfiltered.
            Case "ENQUIRYSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qEnquiryID|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Enquiry ID|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOEnquiryCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Economic views come from a limit source, unfiltered.
            Case "ECOVIEWSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qEcoViewCode|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Economic View|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "_Limit_EconomicViewCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Currency pairs are read with an optional raw criterion.
            Case "CURRENCYPAIRSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qCurrencyPair|CurrencyName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Currency Pair|Currency Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOCurrencyPairCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Rating agencies are read unfiltered. Their Agency column is the column BNDRATINGPDF
            ' filters on.
            Case "BNDRATINGAGENCYSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "Agency|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Agency|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaBndRatingAgencyCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Ratings are filtered by one agency.
            Case "BNDRATINGPDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qRank|Rating"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "qRank|Rating"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                ' The agency value is quoted with single quotes doubled and the comparison is
                ' always applied. An agency called A1 gives " Agency ='A1'".
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaBndRatingPdf", v_sKey, " Agency ='" & Replace(v_sCriteria, "'", "''") & "'")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Property types are read unfiltered.
            Case "PROPERTYTYPESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qPropType|PropTypeDesc"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Property Type|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaProTypePdf", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)


            ' This branch returns the same 'PRO' security rows and captions as PROSTOCKSDF.
            Case "PROPERTYSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qStockCode|StockName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Property Code|Property Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOSecurityCalsavo", v_sKey, " qProductType = 'PRO'")
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Parcel types are read unfiltered.
            Case "PROPARCELTYPE"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qParcelType|ParcelTypeDescription"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Parcel Type|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaProParcelTypePdf", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Rent deposit types are read unfiltered.
            Case "RENTDEPOSITTYPE"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qRentDepTypeCode|TypeDescription"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Deposit Type|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaProRentDepositTypePdf", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Tenants come from a property tenant source, not from the counterparty rows that
            ' CP_TENANT reads.
            Case "TENANTPDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qTenantCode|TenantName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Tenant Code|Tenant Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaProTenantPdf", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Expense types are read unfiltered.
            Case "EXPENSETYPEPDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qProExpensesTypeCode|ExpensesDescription"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Expense Type|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaProExpensesTypePdf", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)


            ' Payment types are read unfiltered.
            Case "PMTTYPESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qPaymentType|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Payment Type|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "BoAAAGSTPmtTypeCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Payment record types are read unfiltered.
            Case "PMTRECTYPESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qPmtRecType|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Payment Record Type|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "BoAAAGSTPmtRecTypeCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' GST tax codes are read unfiltered.
            Case "GSTTAXCODESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qTaxCode|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "GST Tax Code|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "BoAAAGSTCodeCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' The code column here is VS_StockCode rather than qStockCode, so callers reading the
            ' value expect that column name.
            Case "SBLAPPROVEDLIST"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "VS_StockCode|StockName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Stock Code|Stock Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "v_SBLApprovedList", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Process types are read unfiltered.
            Case "SODEODPROCESSTYPE"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qProcessTypeID|ProcessDesc"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Process Type|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "BoAAASODEODProcessTypeCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Analytic data IDs are read unfiltered.
            Case "ANALYTICDATASDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qAnalyticID|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Analytic ID|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOAnalyticDataCALSAVO", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch reads the same source and columns as ACCOUNTTYPESDF, but v_sCriteria is
            ' not forwarded.
            Case "ASSETACCCODESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qAssetAccType|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Asset Acc Code|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "BoAAAGLAssetCodeCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Collateral types are read unfiltered.
            Case "COLLATERALTYPE"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "CollateralTypeID|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Collateral Type|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaBNDCollateralType", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)


            ' Notification functions are read unfiltered.
            Case "NOTIFICATION_FUNCTION"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qFunction|FunctionName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Function Code|Function Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIONotification_FunctionCalsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' User roles are read unfiltered.
            Case "USERROLE"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qRoleID|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Role ID|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "_UserRole", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch lists each distinct table name found in the audit log.
            Case "AUDITLOGTABLE"
                ' The default column text carries the DISTINCT keyword, so it is not a plain
                ' column name. That is why SetCMB below is given the literal TableName instead of
                ' this string.
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "DISTINCT TableName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "TableName"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "250"
                ' Two optional arguments are skipped and "TableName ASC" is passed after them, so
                ' names arrive in ascending order. v_sCriteria is not used.
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOAuditLog", v_sKey, , , "TableName ASC")
                ' The column and caption arguments are fixed to TableName. Caller-supplied column
                ' lists and captions therefore reach only the query, never SetCMB, in this branch.
                SetCMB(v_ObjCtrl, dtDataSource, "TableName", "TableName", ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Third-level report groupings are read unfiltered.
            Case "FINGROUPING3CALSAVO"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qRptGrp3ID|RptGrp3Desc"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Financial Report Grouping 3 ID|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOFinGrouping3Calsavo", v_sKey)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Valuation methods are read with an optional raw criterion.
            Case "VALMETHODSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "ValMethod|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Valuation Method|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOValuationMethodCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Three columns line up with the widths 100, 100 and 250. With default positions the
            ' account number is the value and the counterparty code the display.
            Case "BANKACC"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qBankAccNo|qCPCode|PaymentEntity"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Bank Account No.|CP Code|Payment Entity"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOBankAccountCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Transaction methods are read with an optional raw criterion.
            Case "TRANMETHOD"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qTranMethod|TranMethodDesc"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Tran Method|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOTranMethodCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' This branch uses the plain fund source, so the list is not limited by
            ' g_CurrentCompanyID.
            Case "ALLFUNDSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qFundCode|FundName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Fund Code|Fund Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                ' ShadowFlag=0 always applies, and a non-empty criterion is joined with And,
                ' exactly as in FUNDSDF.
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOFundCalsavo", v_sKey, " ShadowFlag=0 " & IIf(v_sCriteria = "", "", "And " & v_sCriteria))
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            Case "FUND_RTC"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qFundCode|FundName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Fund Code|Fund Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                ' qFundType=10 replaces the ShadowFlag test of ALLFUNDSDF, so shadow funds of that
                ' type are not excluded here. An optional criterion is joined with And.
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOFundCalsavo", v_sKey, " qFundType=10 " & IIf(v_sCriteria = "", "", "And " & v_sCriteria))
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Three columns line up with three captions. The agency code is third, so it is
            ' neither the value nor the display under the default positions.
            Case "AGENTSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qAgentCode|AgentName|qAgencyCode"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Agent Code|Agent Name|Agency Code"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250|100"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "_AgentCalsavo", v_sKey, v_sCriteria)

                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Agent commission categories are read with an optional raw criterion.
            Case "AGENTCOMMCAT"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qAgentComCategory|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Agent Comm. Code|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "_AgentComCategoryCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)


            ' Agent types are read with an optional raw criterion.
            Case "AGENTTYPESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qAgentType|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Agent Type|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "_AgentTypeCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Agencies are read with an optional raw criterion. The agency code is the same kind
            ' of value AGENTSDF returns in its third column.
            Case "AGENCYSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qAgencyCode|AgencyName"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Agency Code|Agency Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "_AgentAgencyCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)
            ' Sub-agent types are read with an optional raw criterion.
            Case "SUBAGENTTYPESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "SubAgentType|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Sub Agent Type|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "_AgentSubTypeCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)
            ' Trailer commission types are read with an optional raw criterion.
            Case "TRAILERCOMMTYPESDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qTrailerComType|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Trailer Comm. Type|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "_AgentTrailerComTypeCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)
            ' This branch lists bank accounts held by agents.
            Case "AGENT_BANKACCNO"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qBankAccNo|BankAccName|qCPCode"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Bank Account|Bank Account Name|Bank Name"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "150|250|100"
                ' The source is a join expression, not a single table. A bank account row joins
                ' each agent row whose first or second account equals its number. The caller's
                ' criterion may refer to the aliases A and B.
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "aaDORDAVIOBankAccountCalsavo A INNER JOIN _AgentCalsavo B ON A.qBankAccNo = B.BankAccount1 Or A.qBankAccNo = B.BankAccount2", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Process sequence rows come back as three columns: root script, sequence and
            ' description.
            Case "AGENCY_PROCESSSEQUENCE"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "RootScript|Sequence|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Root Script|Sequence|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "_AgencyProcessSequenceCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Agent ranks are read with an optional raw criterion.
            Case "AGENTRANKSDF"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qRank|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Rank|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "_AgentRankCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)

            ' Agent charge codes are read with an optional raw criterion. This is the last branch,
            ' so any later item name falls through the Select without loading the control.
            Case "AGENTCHARGECODE"
                If Len(ov_sStrCol) = 0 Then ov_sStrCol = "qChargeCode|Description"
                If Len(ov_sStrColName) = 0 Then ov_sStrColName = "Charge Code|Description"
                If Len(ov_sStrColWidth) = 0 Then ov_sStrColWidth = "100|250"
                dtDataSource = FendarenServices.UtilityService.GetLookUpData(ov_sStrCol, "_AgentChargeCodeCalsavo", v_sKey, v_sCriteria)
                SetCMB(v_ObjCtrl, dtDataSource, ov_sStrCol, ov_sStrColName, ov_sStrColWidth, ov_iValueCol, ov_iDisplayCol)
        End Select

    End Sub



End Module
