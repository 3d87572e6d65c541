' Loads a batch of cash placements from an Excel worksheet into a DataTable and checks them before
' they are used. AddDTColumn gives the table its schema. CheckAndImportExceltoDT then reads rows 2
' up to the count that GetMaxRecord returns, validates and prices each row, adds limit data for
' front office, and totals each fund's amount across the batch. CheckCashAvailableFO reads the
' "total" the import sets, so it must run after it, and fills cash left per fund and currency.
' Both checks only ever clear the shared bValidate flag, so it must start True; a front-office
' import also sets m_SectionID, which prefixes each row's TempTranID.
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Web
Imports DevExpress.Data.Filtering

Imports System.Net.Mail
Imports FendarenControls.Popup
Imports System.Data.OleDb
Imports FendarenCommonLib.TZone
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports PelnoVik
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Imports NordeTor

Partial Public Class UCRPPlacementBatchUpload
    Inherits DevExpress.XtraEditors.XtraUserControl


    ''' <summary>
    ''' Counts the non-empty cells in column B, header included, through a separate Excel instance
    ''' that the Finally quits and releases even when CountA fails. The count serves as the last
    ''' row, so it matches the sheet only while column B has no blank cells within the data. If the
    ''' exception policy swallows an error, the function ends without a Return and gives 0.
    ''' </summary>
    Private Function GetMaxRecord(v_ObjSheet As Excel.Worksheet) As Integer

        Try


            Dim xlApp As Excel.Application
            xlApp = New Excel.Application
            Dim xlWorkSheet1 As Excel.Worksheet = v_ObjSheet

            Try
                Return CInt(xlApp.WorksheetFunction.CountA(xlWorkSheet1.Range("B:B")))
            Finally
                xlApp.Quit()
                releaseObject(xlApp)
            End Try

        Catch ex As Exception

            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If

        End Try

    End Function
    ''' <summary>
    ''' The import and the cash check write to these columns by name. Columns the import never sets,
    ''' such as cashleft and breachid, stay DBNull until something fills them, and Double values
    ''' stored in the Decimal limit columns are converted on set.
    ''' </summary>
    Private Sub AddDTColumn(ByRef dtCol As System.Data.DataTable)
        dtCol.Columns.Add(New DataColumn("group", GetType(System.String)))
        dtCol.Columns.Add(New DataColumn("selection", GetType(System.Boolean)))
        dtCol.Columns.Add(New DataColumn("rollflag", GetType(System.Int32)))


        dtCol.Columns.Add(New DataColumn("fund", GetType(System.String)))
        dtCol.Columns.Add(New DataColumn("matureprinciple", GetType(System.Double)))
        dtCol.Columns.Add(New DataColumn("matureprofit", GetType(System.Double)))
        dtCol.Columns.Add(New DataColumn("tenor", GetType(Integer)))
        dtCol.Columns.Add(New DataColumn("placedate", GetType(System.DateTime)))
        dtCol.Columns.Add(New DataColumn("maturedate", GetType(System.DateTime)))
        dtCol.Columns.Add(New DataColumn("amount", GetType(Double)))
        dtCol.Columns.Add(New DataColumn("rate", GetType(Double)))
        dtCol.Columns.Add(New DataColumn("profit", GetType(Double)))
        dtCol.Columns.Add(New DataColumn("adjustment", GetType(Double)))
        dtCol.Columns.Add(New DataColumn("total", GetType(Double)))
        dtCol.Columns.Add(New DataColumn("cashleft", GetType(Double)))
        dtCol.Columns.Add(New DataColumn("dealer", GetType(String)))
        dtCol.Columns.Add(New DataColumn("fi", GetType(String)))
        dtCol.Columns.Add(New DataColumn("cashtype", GetType(String)))
        dtCol.Columns.Add(New DataColumn("currency", GetType(String)))
        dtCol.Columns.Add(New DataColumn("bankacc", GetType(String)))
        dtCol.Columns.Add(New DataColumn("accplacedate", GetType(System.DateTime)))
        dtCol.Columns.Add(New DataColumn("accmaturedate", GetType(System.DateTime)))
        dtCol.Columns.Add(New DataColumn("valuationmethod", GetType(System.Int32)))
        dtCol.Columns.Add(New DataColumn("remark", GetType(System.String)))
        dtCol.Columns.Add(New DataColumn("stock", GetType(System.String)))
        dtCol.Columns.Add(New DataColumn("custodian", GetType(System.String)))
        dtCol.Columns.Add(New DataColumn("keyinby", GetType(System.String)))
        dtCol.Columns.Add(New DataColumn("keyindate", GetType(System.DateTime)))

        dtCol.Columns.Add(New DataColumn("Veto", GetType(System.String)))
        dtCol.Columns.Add(New DataColumn("LimitTenor", GetType(Decimal)))
        dtCol.Columns.Add(New DataColumn("LimitThreshold", GetType(Decimal)))
        dtCol.Columns.Add(New DataColumn("LimitRuleMax", GetType(Decimal)))
        dtCol.Columns.Add(New DataColumn("TempTranID", GetType(System.String)))
        dtCol.Columns.Add(New DataColumn("fundamount", GetType(Decimal)))

        dtCol.Columns.Add(New DataColumn("breachid", GetType(System.String)))
        dtCol.Columns.Add(New DataColumn("cycle", GetType(Integer)))
    End Sub

    ''' <summary>
    ''' Reads the CSH sheet in the layout that GenerateFile writes (headers on row 1, then one
    ''' placement a row, columns in the template's order) into dtCol. A placement's financial
    ''' institution is its stock for the limit checks; its accounting dates start as its placement
    ''' and maturity dates, its total as its amount. A row without fund, financial institution or
    ''' placement type, with an amount that is not above 0, or maturing on or before its placement
    ''' date leaves bValidate False, and the rows at fault are listed. Front office (cases 3 and 4)
    ''' takes each placement's veto and limits from the limit engine, under one section ID a batch.
    ''' </summary>
    Private Sub CheckAndImportExceltoDT(ByRef dtCol As System.Data.DataTable, ByVal v_iCasePlacement As Integer, ByVal v_ObjSheet As Excel.Worksheet, ByRef bValidate As Boolean)
        ' Errors gather here, one line per rejected row, so every bad row is reported in one
        ' message instead of stopping at the first.
        Dim sErr As String = ""
        ' Concatenating with "" turns an empty cell into "" before trimming, so the text columns
        ' never hold DBNull.
        Dim CellText = Function(iRow As Integer, iCol As Integer) Trim("" & v_ObjSheet.Cells(iRow, iCol).Value)
        ' A blank or non-numeric cell reads as 0, so a missing amount then fails the above-0 check
        ' and a missing rate gives a profit of 0.
        Dim CellNumber = Function(iRow As Integer, iCol As Integer) If(IsNumeric(v_ObjSheet.Cells(iRow, iCol).Value), CDbl(v_ObjSheet.Cells(iRow, iCol).Value), 0)

        ShowWaitForm(True)
        Dim bFrontOffice As Boolean = (v_iCasePlacement = 3 Or v_iCasePlacement = 4)
        ' The section ID is the user ID followed by the system time as yyyyMMddHHmmss, and every
        ' TempTranID in this batch shares it.
        If bFrontOffice Then m_SectionID = SecurityManager.CurrentUser.U_ID & Format(FendarenServices.UtilityService.g_dtSysNow, "yyyyMMddHHmmss")

        ' Row 1 is the header, so a count of 1 or less means no data and the loop does not run.
        Dim iMaxRec As Integer = GetMaxRecord(v_ObjSheet)
        For iRow As Integer = 2 To iMaxRec
            Dim dr As DataRow = dtCol.NewRow
            dr("group") = CellText(iRow, 1)
            dr("selection") = False
            dr("fund") = CellText(iRow, 2)
            dr("rate") = CellNumber(iRow, 3)
            dr("tenor") = CInt(CellNumber(iRow, 4))
            dr("fi") = CellText(iRow, 7)
            dr("cashtype") = CellText(iRow, 8)
            dr("amount") = CellNumber(iRow, 9)
            dr("dealer") = CellText(iRow, 10)
            dr("bankacc") = CellText(iRow, 11)
            dr("currency") = CellText(iRow, 12)
            dr("rollflag") = CInt(CellNumber(iRow, 13))
            dr("matureprinciple") = CellNumber(iRow, 14)
            dr("matureprofit") = CellNumber(iRow, 15)
            dr("valuationmethod") = CInt(CellNumber(iRow, 16))
            dr("remark") = CellText(iRow, 17)

            ' The checks run in this order and only a row's first failure is reported; a rejected
            ' row is not added, but the loop goes on.
            If dr("fund") = "" Or dr("fi") = "" Or dr("cashtype") = "" Then
                sErr &= vbCrLf & "Row " & iRow & ": FundCode, FinancialInstitution and PlacementType " & MYLanguage.Str_CannotBeEmpty
            ElseIf dr("amount") <= 0 Then
                sErr &= vbCrLf & "Row " & iRow & ": UnitFaceValue must be more than 0."
            ElseIf Not IsDate(v_ObjSheet.Cells(iRow, 5).Value) Or Not IsDate(v_ObjSheet.Cells(iRow, 6).Value) Then
                sErr &= vbCrLf & "Row " & iRow & ": PlacementDate, MaturityDate " & MYLanguage.Str_CannotBeEmpty
            ElseIf CDate(v_ObjSheet.Cells(iRow, 6).Value) <= CDate(v_ObjSheet.Cells(iRow, 5).Value) Then
                sErr &= vbCrLf & "Row " & iRow & ": MaturityDate must be after PlacementDate."
            Else
                dr("placedate") = CDate(v_ObjSheet.Cells(iRow, 5).Value)
                dr("maturedate") = CDate(v_ObjSheet.Cells(iRow, 6).Value)
                dr("accplacedate") = dr("placedate")
                dr("accmaturedate") = dr("maturedate")
                ' Profit due over the tenor on a 365-day year; a rate above 1 is a percentage, as
                ' in the upload.
                dr("profit") = Math.Round(dr("amount") * IIf(dr("rate") > 1, dr("rate") / 100, dr("rate")) * dr("tenor") / 365, 2, MidpointRounding.AwayFromZero)
                dr("adjustment") = 0
                dr("total") = dr("amount")
                ' The financial institution doubles as the stock key for both the cash cycle
                ' lookup and the limit engine.
                dr("stock") = dr("fi")
                dr("keyinby") = SecurityManager.CurrentUser.U_ID
                dr("keyindate") = FendarenServices.UtilityService.g_dtSysNow
                dr("cycle") = FendarenServices.UtilityService.GetCashCycle(dr("fund"), dr("stock"))

                If bFrontOffice Then
                    Dim sVeto As String = ""
                    Dim iLimitTenor As Integer = 0
                    Dim dLimitThreshold As Double = 0
                    Dim dLimitRuleMax As Double = 0
                    ' Row 2 gets suffix -1, row 3 gets -2 and so on, so the ID follows the sheet
                    ' row even when earlier rows were rejected.
                    dr("TempTranID") = m_SectionID & "-" & (iRow - 1)
                    FendarenServices.LimitEngineService.GetLimit_Cash(dr("fund"), dr("stock"), sVeto, iLimitTenor, dLimitThreshold, dLimitRuleMax, dr("TempTranID"))
                    dr("Veto") = sVeto
                    dr("LimitTenor") = iLimitTenor
                    dr("LimitThreshold") = dLimitThreshold
                    dr("LimitRuleMax") = dLimitRuleMax
                Else
                    ' Back office takes no limits: a limit of 0 is no limit, as in the upload.
                    dr("LimitTenor") = 0
                    dr("LimitThreshold") = 0
                    dr("LimitRuleMax") = 0
                End If
                dtCol.Rows.Add(dr)
            End If
        Next

        ' A fund's limits are checked against all it places in the batch.
        Dim dicFundAmount As New Dictionary(Of String, Double)
        ' Only accepted rows are summed, since rejected ones were never added. For example, fund A
        ' placing 500 and 300 gives both of its rows a fundamount of 800.
        For Each dr As DataRow In dtCol.Rows
            dicFundAmount(dr("fund")) = If(dicFundAmount.ContainsKey(dr("fund")), dicFundAmount(dr("fund")), 0) + dr("amount")
        Next
        For Each dr As DataRow In dtCol.Rows
            dr("fundamount") = dicFundAmount(dr("fund"))
        Next

        ' With no data rows this replaces sErr with the no-record message; row errors cannot exist
        ' then, because the loop did not run.
        If iMaxRec < 2 Then sErr = vbCrLf & MYLanguage.Str_NoRecordFound
        If sErr <> "" Then
            ' The wait form is closed only on failure; when every row passes, it stays shown.
            bValidate = False
            ShowWaitForm(False)
            MessageBox.Show(MYLanguage.Str_MsgDataValidationFail & sErr, MYLanguage.Str_MsgHdrDataValidationFail, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Front office: a fund's cash left is its start-of-day cash available in the placement's
    ''' currency (front-office trades included, all counterparties) less the total of its
    ''' placements in the batch; each of its rows shows it. A fund left below 0 leaves bValidate
    ''' False and is listed.
    ''' </summary>
    Private Sub CheckCashAvailableFO(ByRef dtCol As System.Data.DataTable, ByRef bValidate As Boolean)
        ' Cash availability is fetched once per currency and reused for every fund in that
        ' currency.
        Dim dicCash As New Dictionary(Of String, PelnoVik.RS_SysaVel.DsProCshFo.sp_GenRCSODCashAvailableDataTable)
        Dim dicCashLeft As New Dictionary(Of String, Double)

        For Each dr As DataRow In dtCol.Rows
            ' Cash left is kept per fund and currency, so a fund placing in two currencies is
            ' checked separately in each.
            Dim sKey As String = dr("fund") & " " & dr("currency")
            If Not dicCashLeft.ContainsKey(sKey) Then
                If Not dicCash.ContainsKey(dr("currency")) Then
                    dicCash.Add(dr("currency"), FendarenServices.SysaVelService.GetRCashSODCashAvailable("", 1, sysBizDatecyc1, dr("currency")))
                End If
                ' The first row of a fund and currency seeds its balance with the sum of
                ' CashAvailable over every result row for that fund.
                dicCashLeft.Add(sKey, 0)
                For Each drCash As PelnoVik.RS_SysaVel.DsProCshFo.sp_GenRCSODCashAvailableRow In dicCash(dr("currency")).Rows
                    If drCash.qFundCode = dr("fund") Then dicCashLeft(sKey) += drCash.CashAvailable
                Next
            End If
            ' Every row, the first included, takes its total off, so the balance ends as cash
            ' available less the fund's batch total in that currency.
            dicCashLeft(sKey) -= dr("total")
        Next

        Dim sShort As String = ""
        For Each dr As DataRow In dtCol.Rows
            ' This is written after the loop, so each row shows the final balance, not a running
            ' one. For example, 1,000 available and placements of 600 and 500 give -100 on both
            ' rows.
            dr("cashleft") = dicCashLeft(dr("fund") & " " & dr("currency"))
        Next
        For Each kvCashLeft In dicCashLeft
            ' Negative balances are shown in brackets, so that case is listed as the fund, a
            ' space, the currency and then (100.00).
            If kvCashLeft.Value < 0 Then sShort &= vbCrLf & kvCashLeft.Key & ": " & Format(kvCashLeft.Value, "#,##0.00;(#,##0.00)")
        Next

        If sShort <> "" Then
            ' As in the import, the flag is only cleared, and the wait form is closed only on
            ' failure.
            bValidate = False
            ShowWaitForm(False)
            MessageBox.Show("Cash available is not enough for the placements of:" & sShort, MYLanguage.Str_MsgHdrDataValidationFail, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

End Class
