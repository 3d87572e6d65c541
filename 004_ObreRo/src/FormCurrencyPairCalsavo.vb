Imports DevExpress.XtraEditors.Controls
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports PelnoVik

''' <summary>
''' Adds a currency pair, written "first currency/second currency" (e.g. USD/MYR), to the list the
''' currency pair lookups load from.
''' </summary>
Public Class FormCurrencyPairCalsavo

    ''' <summary>
    ''' Both lookups load the same list, so the pair can only be built from currencies that list
    ''' holds.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Both lookups share these handlers and load the currency list.
        AddHandler cmbCurrency1.ButtonPressed, AddressOf cmbControl_ButtonPressed
        AddHandler cmbCurrency1.ProcessNewValue, AddressOf cmbControl_ProcessNewValue
        AddHandler cmbCurrency2.ButtonPressed, AddressOf cmbControl_ButtonPressed
        AddHandler cmbCurrency2.ProcessNewValue, AddressOf cmbControl_ProcessNewValue
    End Sub

    ''' <summary>
    ''' Any button of either lookup reloads the whole currency list, with no typed key, before the
    ''' popup opens, so the list is fresh each time it drops down. sender is an Object, so ShowPopup
    ''' is bound late, at run time, on whichever lookup raised the event.
    ''' </summary>
    Private Sub cmbControl_ButtonPressed(ByVal sender As Object, ByVal e As ButtonPressedEventArgs)
        Try
            QuickCMBLoad("CURRENCYSDF", sender, Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0)
            sender.ShowPopup()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub cmbControl_ProcessNewValue(ByVal sender As Object, ByVal e As ProcessNewValueEventArgs)
        Try
            ' Typed text narrows the list; empty text loads nothing.
            If sender.text <> Nothing Then
                ' The typed text is passed as the key that narrows the currency list, and the
                ' popup then opens on what matches.
                QuickCMBLoad("CURRENCYSDF", sender, sender.text, Nothing, Nothing, Nothing, Nothing, 0, 0)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            ' The pair is built from the displayed text of each lookup, trimmed, not from its edit
            ' value.
            Dim sCurr1 As String = Trim(cmbCurrency1.Text)
            Dim sCurr2 As String = Trim(cmbCurrency2.Text)

            ' A pair needs two different currencies.
            If sCurr1 = "" Or sCurr2 = "" Or sCurr1 = sCurr2 Then
                MessageBox.Show(MYLanguage.Str_ValidateFail, MYLanguage.Str_MsgHdrDataValidationFail, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' The table holds just the new pair. With USD and MYR picked, the key is "USD/MYR",
            ' which GetParam splits back on "/" as parts 1 and 2. The name is optional and may be
            ' empty. The row is stamped with the system time and the signed-in user.
            Dim DTPair As New RS_CALSAVORateRef.dsCALSAVORateRef.aaDORDAVIOCurrencyPairCalsavoDataTable
            DTPair.AddaaDORDAVIOCurrencyPairCalsavoRow(sCurr1 & "/" & sCurr2, Trim(txtCurrencyName.Text), FendarenServices.UtilityService.g_dtSysNow, SecurityManager.CurrentUser.U_ID)
            FendarenServices.CALSAVORateRefService.UpdateCurrencyPairCalsavo(DTPair)

            MessageBox.Show(MYLanguage.Str_RecordSaved, MYLanguage.Str_Successful, MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The form closes only after a successful save; a failed check leaves it open for
            ' correction.
            Me.Close()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

End Class
