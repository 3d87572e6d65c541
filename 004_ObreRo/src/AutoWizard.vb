' Opens an auto-wizard record form modally for a wizard ID, after asking the AutoWizard service
' whether that wizard exists. The shared UserID is passed to the form, so callers must set it
' first. Any failure goes to the PresentationPolicy exception policy.
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Public Class AutoWizard
    Public Shared UserID As String = ""
    Public Shared Sub ShowNewRecord(ByVal AutoWizardID As String)
        Try
            Dim frm As New FormRecord
            Dim dt As New PelnoVik.RS_AutoWizard.dsClAutoWizard._AutoWizardFieldDataTable
            Dim dt1 As New PelnoVik.RS_AutoWizard.dsClAutoWizard._AutoWizardDataTable

            dt1 = PelnoVik.FendarenServices.AutoWizardService.GetAutoWizardByID(AutoWizardID)
            If dt1 Is Nothing Then
                MsgBox(MYLanguage.Str_WizardNotExists)
                Exit Sub
            ElseIf dt1.Count = 0 Then
                MsgBox(MYLanguage.Str_WizardNotExists)
                Exit Sub
            Else
                dt = PelnoVik.FendarenServices.AutoWizardService.GetFieldByAutoWizardID(AutoWizardID)
                frm.Init(dt1, dt, UserID, "")
                frm.ShowDialog()
                ' Disposed explicitly because a form shown with ShowDialog is not disposed when it
                ' closes.
                frm.Dispose()
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
End Class
