' Drives a multi-page wizard on the fund principal form. A criteria page sends the user down
' either the individual pages or the corporate pages, both of which rejoin at page 7, and Finish
' saves according to the client type. A shared counter i gates page movement: the Next and Back
' handlers set it to 0 only when a move is permitted, and SelectedPageChanging then lets exactly
' one page change through. Jumps are made by assigning SelectedPageIndex inside the click
' handlers. The bIndividual and bCorporate flags record which path was taken.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports System.Data.SqlClient
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes

Imports DevExpress.XtraReports.UI

Imports DevExpress.XtraWizard
Imports System.ComponentModel
Imports DevExpress.XtraEditors.DXErrorProvider
Imports RiskkControls
Imports DevExpress.XtraPivotGrid
Imports ENTLIBCore = Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Partial Public Class FormFundPrincipal
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Checking enables both joint applicant groups. Unchecking disables them and blanks every
    ''' joint applicant input, including the SetMyValue combos, so earlier entries do not stay
    ''' hidden behind the disabled groups.
    ''' </summary>
    Private Sub CheckEditJointApplicant_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEditJointApplicant.CheckedChanged

        Try

            If CheckEditJointApplicant.Checked Then
                GroupControlJointApplicant.Enabled = True
                GroupControlJointApplicantTax.Enabled = True
            Else
                GroupControlJointApplicant.Enabled = False
                GroupControlJointApplicantTax.Enabled = False
                TxtJointApplicantPrincipal.Text = ""
                TxtJointApplicantSurname.Text = ""
                TxtJointApplicantFirstname.Text = ""
                TxtJointApplicantOthername.Text = ""
                CmbJointApplicantSalutation.Text = ""
                TxtJointApplicantICPassport.Text = ""
                dtJointApplicantDOB.Text = ""
                CmbJointApplicantGender.Text = ""
                TxtJointApplicantOccupation.Text = ""
                TxtJointApplicantContact.Text = ""
                TxtJointApplicantEmail.Text = ""
                CmbJointApplicantAnnualIncome.Text = ""
                CmbJointApplicantSourceOfIncome.Text = ""
                TxtJointApplicantRelation.Text = ""
                TxtJointApplicantAddress.Text = ""
                TxtJointApplicantPostcode.Text = ""
                TxtJointApplicantMailAddress.Text = ""
                TxtJointApplicantMailPostcode.Text = ""
                CmbJointApplicantCountry.SetMyValue("")
                CmbJointApplicantCity.SetMyValue("")
                CmbJointApplicantState.SetMyValue("")
                CmbJointApplicantMailCountry.SetMyValue("")
                CmbJointApplicantMailCity.SetMyValue("")
                CmbJointApplicantMailState.SetMyValue("")
                CmbTaxDeclareJointApplicant.Text = ""
            End If


        Catch ex As Exception
            ' HandleException returns True when the PresentationPolicy asks for the exception to
            ' be rethrown. Otherwise the error is absorbed and the wizard stays where it was.
            If ENTLIBCore.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub Wizard_NextClick(sender As Object, e As WizardCommandButtonClickEventArgs) Handles WizardControl1.NextClick

        Try

            ' On pages other than PgCriteria, i is normally still 1 from the previous page change.
            ' A page whose validation fails therefore leaves i at 1, and SelectedPageChanging
            ' cancels the move.
            Select Case DirectCast(e, WizardPageEventArgs).Page.Name

                Case "PgCriteria"

                    ' Forced to 1 so that a failed validation, or a client type index other than 0
                    ' or 1, keeps the wizard on this page.
                    i = 1

                    If dvpAmla.Validate() Then

                        If CmbClientType.SelectedIndex = 0 Then
                            i = 0
                            ' When this assignment raises SelectedPageChanging, it uses up the
                            ' single change that i = 0 allows, so the wizard's own Next move is
                            ' then cancelled. Index 1 starts the individual pages and index 5
                            ' starts the corporate ones.
                            WizardControl1.SelectedPageIndex = 1
                        ElseIf CmbClientType.SelectedIndex = 1 Then
                            i = 0
                            WizardControl1.SelectedPageIndex = 5
                        End If

                    End If

                Case "PgIndividual"

                    If dvpIndividual.Validate() Then

                        i = 0
                        bIndividual = True
                        bCorporate = False
                        LoadIndividualTax()
                    End If

                Case "PgIndividual2"

                    If dvpIndividual2.Validate() Then
                        i = 0
                    End If

                Case "PgIndividual3"

                    ' The joint applicant page is validated only when a joint applicant is
                    ' included; otherwise Next passes straight through.
                    If CheckEditJointApplicant.Checked Then

                        If dvpIndividual3.Validate() Then
                            i = 0
                            LoadJointTax()
                        End If
                    Else
                        i = 0
                    End If

                Case "PgIndividual4"

                    If CheckEditJointApplicant.Checked Then

                        If dvpIndividual4.Validate() Then
                            i = 0
                            ' Both the individual path and the corporate path end by jumping to
                            ' page 7.
                            WizardControl1.SelectedPageIndex = 7
                        End If
                    Else
                        i = 0
                        WizardControl1.SelectedPageIndex = 7
                    End If


                Case "PgCorporate"

                    If dvpCorporate.Validate Then
                        i = 0
                        bCorporate = True
                        bIndividual = False
                        LoadCorporateTax()
                    End If

                Case "PgCorporate2"
                    If dvpCorporate2.Validate() Then
                        i = 0
                        WizardControl1.SelectedPageIndex = 7
                    End If

                Case Else

                    i = 0

            End Select


        Catch ex As Exception
            If ENTLIBCore.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub Wizard_PrevClick(ByVal sender As Object, ByVal e As WizardCommandButtonClickEventArgs) Handles WizardControl1.PrevClick

        Try

            ' Back does no validation, so one page change is always allowed.
            i = 0

            If DirectCast(e, WizardPageEventArgs).Page.Name = "PgIndividual" Or DirectCast(e, WizardPageEventArgs).Page.Name = "PgCorporate" Then

                ' Leaving the first page of either path returns straight to the criteria page. For
                ' PgCorporate at index 5, this skips back over the individual pages instead of
                ' moving to index 4.
                WizardControl1.SelectedPageIndex = 0

            ElseIf DirectCast(e, WizardPageEventArgs).Page.Name = "PgInvestmentCriteria" Then

                ' Only the path whose first page passed last has its flag set, so Back returns to
                ' that path's last page.
                If bCorporate Then
                    WizardControl1.SelectedPageIndex = 6
                ElseIf bIndividual Then
                    ' When neither flag is set, no jump is made and the wizard's default Back move
                    ' uses the one allowed change.
                    WizardControl1.SelectedPageIndex = 4
                End If

            End If

        Catch ex As Exception
            If ENTLIBCore.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub


    Private Sub Wizard_FinishClick(sender As Object, e As CancelEventArgs) Handles WizardControl1.FinishClick

        Try

            ' Only indices 0 and 1 lead to a save; any other selection ends Finish without saving
            ' anything.
            Select Case CmbClientType.SelectedIndex

                Case 0 'For individual
                    If SaveIndividual() Then

                    End If

                Case 1 'For corporate
                    SaveCorporate()

            End Select


        Catch ex As Exception
            If ENTLIBCore.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub Wizard_SelectedPageChanging(sender As Object, e As WizardPageChangingEventArgs) Handles WizardControl1.SelectedPageChanging

        Try

            ' i acts as a one-shot gate. At 0 it lets the next change through and raises i to 1,
            ' so any further change is cancelled until a click handler resets i to 0. That
            ' includes the wizard's default move after a handler has already jumped.
            If i < 1 Then
                i += 1
            Else
                e.Cancel = True
            End If

        Catch ex As Exception
            If ENTLIBCore.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Class
