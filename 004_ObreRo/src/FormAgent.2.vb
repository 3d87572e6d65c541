' Two check-box handlers lock or unlock an input on the agent form, clearing or copying its value
' as they switch, and pass any exception to the PresentationPolicy exception-handling policy.
Imports FendarenControls

Partial Public Class FormAgent
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub chkUpAgtCode_CheckedChanged(sender As Object, e As EventArgs) Handles chkUpAgtCode.CheckedChanged
        Try
            If chkUpAgtCode.Checked = True Then
                CmbUpline.Enabled = False
                ' Cleared in both branches, so unchecking never restores an earlier upline choice.
                CmbUpline.SetMyValue("")
            Else
                CmbUpline.Enabled = True
                CmbUpline.SetMyValue("")
            End If
        Catch ex As Exception
            ' A True result means the policy wants a rethrow; Throw keeps the original stack
            ' trace.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub ChkMailAddress_CheckedChanged(sender As Object, e As EventArgs) Handles ChkMailAddress.CheckedChanged
        Try
            ' The business address is copied once, when the box is checked, and the mailing
            ' address stays locked until it is unchecked.
            If ChkMailAddress.Checked = True Then
                TxtMailAddress.Text = TxtAddress.Text
                TxtMailAddress.Enabled = False
            Else
                ' Unchecking blanks the mailing address rather than restoring text typed before
                ' the copy.
                TxtMailAddress.Text = ""
                TxtMailAddress.Enabled = True
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
End Class
