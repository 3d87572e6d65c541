' Refreshes the withdrawal form's last-NAV and USD/MYR rate readouts whenever the withdrawal type
' or the notification date changes. Both handlers run the same steps: they clear the labels, reset
' LastNav to 0 and LastExchgRate to 1, and zero and disable the amount box. Then, only for the
' "Fixed" type with a fund code entered, they query the accounting service for a NAV and the
' utility service for a buy rate. They store both results in the shared fields for other code on
' the control to read.
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports PelnoVik

Partial Public Class UCRPIPAMWithdrawalProcess
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub rgType_EditValueChanged(sender As Object, e As EventArgs) Handles rgType.EditValueChanged
        lcNAV.Text = ""
        LastNav = 0
        lcExchgRate.Text = ""
        ' Resetting first means switching away from Fixed, or a lookup that finds no rows, leaves
        ' LastNav at 0 and LastExchgRate at 1 instead of values from an earlier fund or date.
        LastExchgRate = 1

        Me.txtAmount.EditValue = 0
        Me.txtAmount.Enabled = False

        ' Only index 1 enables manual amount entry; every other selection leaves the amount at 0
        ' and disabled.
        If rgType.SelectedIndex = 1 Then
            'Fixed
            Me.txtAmount.Enabled = True

            ' With no fund code, no lookup runs and both labels stay blank.
            If Me.cmbFundCode.Text <> "" Then
                Dim dtb As RS_Accounting.DsProGenBo.LorvoVexNavTwrrHstDataTable
                Dim dtbFix As RS_Accounting.DsProGenBo.LorvoVexNavTwrrHstDataTable

                dtb = FendarenServices.AccountingService.LoadNAVDatabyFundCodeValueDate(cmbFundCode.Text, FendarenServices.UtilityService.GetWeekDay(dtpNotificationDate.DateTime, -1))
                dtbFix = FendarenServices.AccountingService.LoadNAVDatabyFundCodeValueDate(Me.cmbFundCode.Text, FendarenServices.UtilityService.GetWeekDay(dtpNotificationDate.DateTime, 0))
                ' The NAV for the offset-0 weekday takes precedence, and the offset -1 row is used
                ' only when that is empty. Both tables are queried either way.
                If dtbFix.Rows.Count > 0 Then
                    LastNav = dtbFix(0).NAV
                ElseIf dtb.Rows.Count > 0 Then
                    LastNav = dtb(0).NAV
                End If

                lcNAV.Text = "Last NAV (USD) : " & LastNav.ToString

                ' The rate date is always the offset -1 weekday, even when the NAV came from
                ' offset 0. It is passed as dd-MMM-yyyy text with the USD/MYR filter appended as a
                ' literal clause.
                Dim sBuyRate As String = FendarenServices.UtilityService.GetDesc("BuyRate", "aaDORDAVIOCurrencyRateCalsavo", "CurrencyDate", FendarenServices.UtilityService.GetWeekDay(dtpNotificationDate.DateTime, -1).ToString("dd-MMM-yyyy"), " and qCommodityCurrID = '" & "USD" & "' and qPriceCurrID = '" & "MYR" & "'")
                LastExchgRate = CDec(sBuyRate)

                lcExchgRate.Text = "Last Rate (USD/MYR) : " & LastExchgRate.ToString

            End If

        End If

    End Sub


    ''' <summary>
    ''' Repeats the rgType handler step for step, so a change to either must be mirrored in the
    ''' other.
    ''' </summary>
    Private Sub dtpNotificationDate_EditValueChanged(sender As Object, e As EventArgs) Handles dtpNotificationDate.EditValueChanged
        lcNAV.Text = ""
        LastNav = 0
        lcExchgRate.Text = ""
        LastExchgRate = 1

        Me.txtAmount.EditValue = 0
        Me.txtAmount.Enabled = False

        If rgType.SelectedIndex = 1 Then
            'Fixed
            Me.txtAmount.Enabled = True

            If Me.cmbFundCode.Text <> "" Then
                Dim dtb As RS_Accounting.DsProGenBo.LorvoVexNavTwrrHstDataTable
                Dim dtbFix As RS_Accounting.DsProGenBo.LorvoVexNavTwrrHstDataTable

                dtb = FendarenServices.AccountingService.LoadNAVDatabyFundCodeValueDate(cmbFundCode.Text, FendarenServices.UtilityService.GetWeekDay(dtpNotificationDate.DateTime, -1))
                dtbFix = FendarenServices.AccountingService.LoadNAVDatabyFundCodeValueDate(Me.cmbFundCode.Text, FendarenServices.UtilityService.GetWeekDay(dtpNotificationDate.DateTime, 0))
                If dtbFix.Rows.Count > 0 Then
                    LastNav = dtbFix(0).NAV
                ElseIf dtb.Rows.Count > 0 Then
                    LastNav = dtb(0).NAV
                End If

                lcNAV.Text = "Last NAV (USD) : " & LastNav.ToString

                Dim sBuyRate As String = FendarenServices.UtilityService.GetDesc("BuyRate", "aaDORDAVIOCurrencyRateCalsavo", "CurrencyDate", FendarenServices.UtilityService.GetWeekDay(dtpNotificationDate.DateTime, -1).ToString("dd-MMM-yyyy"), " and qCommodityCurrID = '" & "USD" & "' and qPriceCurrID = '" & "MYR" & "'")
                LastExchgRate = CDec(sBuyRate)

                lcExchgRate.Text = "Last Rate (USD/MYR) : " & LastExchgRate.ToString

            End If

        End If

    End Sub

End Class
