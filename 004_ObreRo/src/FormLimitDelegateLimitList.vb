Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik
Imports PelnoVik.RS_CALSAVOCompliance

''' <summary>
''' The approval limits that the user has delegated from the business date on, and a new
''' delegation: to another user, for a compliance asset class and company, an amount, from a start
''' to an end date. The approval screen gives the receiving user the delegated amount and the
''' delegating user no limit of his own for that class, company and date.
''' </summary>
Public Class FormLimitDelegateLimitList

    ''' <summary>
    ''' All three service calls use this type, so the form lists, checks and adds approval
    ''' delegations only.
    ''' </summary>
    Private Const DelegationType As String = "APPROVAL"
    ''' <summary>
    ''' This value is read once, when the form is constructed and outside Load's Try. The listing
    ''' and the default dates stay on that business date while the form is open.
    ''' </summary>
    Private dtBizDate As Date = FendarenServices.UtilityService.GetBoBizDate(0, 0)

    Private Sub FormLimitDelegateLimitList_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Me.Text = MYLanguage.Btn_DelegateLimit
            LblToUser.Text = MYLanguage.Lbl_UserID
            LblCAClass.Text = MYLanguage.Lbl_Category
            LblAmount.Text = MYLanguage.Lbl_Amount
            BtnSave.Text = MYLanguage.Btn_Save

            ' The user and company lists load in full once, at Load.
            ModClientUtility.QuickCMBLoad("USERSDF", CmbToUser, Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0)
            ModClientUtility.QuickCMBLoad("COMPANYSDF", CmbCompany, Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0)
            DtStartDate.DateTime = dtBizDate
            DtEndDate.DateTime = dtBizDate
            LoadDelegation()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub LoadDelegation()
        ' The grid lists the delegations the signed-in user has made, from the business date on.
        GridDelegation.DataSource = FendarenServices.CALSAVOComplianceService.Get_Limit_DelegationHstByDELUser(SecurityManager.CurrentUser.U_ID, dtBizDate, DelegationType)
        GridViewDelegation.BestFitColumns()
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' CStr(x & "") turns an empty pick into "". The amount must be above zero, and an end
            ' equal to the start passes, which gives a one-day delegation.
            If CStr(CmbToUser.EditValue & "") = "" Or CmbCAClass.SelectedIndex < 0 Or CStr(CmbCompany.EditValue & "") = "" Or CalAmount.Value <= 0 Or DtEndDate.DateTime < DtStartDate.DateTime Then
                MessageBox.Show(MYLanguage.Str_ValidateFail, MYLanguage.Hdr_Validation, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' Delegating to oneself is refused. The existence check is given the from and to user,
            ' the type, the class, the company and the start date, but not the end date or the
            ' amount.
            If CStr(CmbToUser.EditValue) = SecurityManager.CurrentUser.U_ID Or FendarenServices.CALSAVOComplianceService.Get_Limit_DelegationHstByExistRecordCheck(SecurityManager.CurrentUser.U_ID, CmbToUser.EditValue.ToString, DelegationType, CmbCAClass.Text, DtStartDate.DateTime.Date, CmbCompany.EditValue.ToString).Rows.Count > 0 Then
                MessageBox.Show(MYLanguage.Str_InvalidSelection, MYLanguage.Hdr_Validation, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Dim dtDelegation As New DsProRskMo._Limit_DelegationHstDataTable
            QuickDTColumn(dtDelegation, "FromUser|ToUser|DelegationType|ComplianceAssetClass|qCompanyID|DelegationAmt,Decimal|StartDate,Date|EndDate,Date|KeyInDate,Date|KeyInBy")
            ' Rows.Add fills columns by position, so the value list must follow the table's column
            ' order. The start and end dates keep only the day.
            dtDelegation.Rows.Add(SecurityManager.CurrentUser.U_ID, CmbToUser.EditValue.ToString, DelegationType, CmbCAClass.Text, CmbCompany.EditValue.ToString, CalAmount.Value,
                                  DtStartDate.DateTime.Date, DtEndDate.DateTime.Date, FendarenServices.UtilityService.g_dtSysNow, SecurityManager.CurrentUser.U_ID)
            FendarenServices.CALSAVOComplianceService.Update_Limit_DelegationHst(dtDelegation)
            MessageBox.Show(MYLanguage.Str_SuccessfullySaved, MYLanguage.Str_Saved, MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Reloading shows the new delegation in the grid.
            LoadDelegation()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

End Class
