' Handles validation and derived fields for a currency forward entry control, whose shared flags
' bWSFlag, bOpen, bLoad and bNew pick which checks and defaults apply. ValidateControl runs the
' validation providers for the current mode, and Validation adds business checks such as the grid
' total in WS mode. Picking a currency pair fills the hedge and settled currency lists. Picking a
' side from those lists copies both currencies into txtCurr1 and txtCurr2 and then rebuilds the
' valuation code through SetValCode.
Imports PelnoVik
Imports FendarenCommonLib

Partial Public Class UcRPCurrencyForward
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Clears marks from all four provider and control-list pairs, so errors left from the other
    ''' mode or from the close section do not linger.
    ''' </summary>
    Private Sub RemoveControlError()
        For Each objControl In objValidate
            dvpFwd.RemoveControlError(objControl)
        Next
        For Each objControl In objValidateWS
            dvpFwdWS.RemoveControlError(objControl)
        Next
        For Each objControl In objValidateClose
            dvpFwdClose.RemoveControlError(objControl)
        Next
        For Each objControl In objValidateWSClose
            dvpFwdWSClose.RemoveControlError(objControl)
        Next
    End Sub

    ''' <summary>
    ''' Passes only when the provider for the current mode validates and, when bOpen is False, the
    ''' matching close provider validates as well. The close provider is never run if the main one
    ''' fails.
    ''' </summary>
    Private Function ValidateControl() As Boolean
        Dim bIsValid As Boolean
        Try
            bIsValid = True
            If bWSFlag Then
                If dvpFwdWS.Validate Then
                    If bOpen Then
                    Else
                        If dvpFwdWSClose.Validate Then
                        Else
                            bIsValid = False
                        End If
                    End If
                Else
                    bIsValid = False
                End If
            Else
                If dvpFwd.Validate Then
                    If bOpen Then
                    Else
                        If dvpFwdClose.Validate Then
                        Else
                            bIsValid = False
                        End If
                    End If
                Else
                    bIsValid = False
                End If
            End If
            If bIsValid Then

            Else
                bIsValid = False
            End If
        Catch ex As Exception
            ' HandleException returns True when the policy asks for a rethrow, and a bare Throw
            ' keeps the original stack trace.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
        Return bIsValid
    End Function

    Private Sub SetValCode()
        ' Skipped while loading or when bOpen is False, so a stored code is not overwritten.
        If bOpen And Not bLoad Then
            If chkValCode.Checked Then
                txtValCode.Text = txtRefNo.Text
            Else
                If txtCurr.Text <> "" And txtCurr1.Text <> "" And txtCurr2.Text <> "" And txtCshCP.Text <> "" Then
                    ' Joins the four parts with "*" and then adds the maturity date as ddMMyyyy.
                    ' Day 5 becomes "05" because Right keeps two characters of "05", and day 12
                    ' becomes "12" from "012".
                    Dim sValCode As String = txtCurr.Text & "*" & txtCurr1.EditValue & "*" & txtCurr2.EditValue & "*" & txtCshCP.EditValue
                    txtValCode.Text = sValCode & "*" & Strings.Right("0" & dtpMaturityDate.DateTime.Day, 2) & Strings.Right("0" & dtpMaturityDate.DateTime.Month, 2) & dtpMaturityDate.DateTime.Year
                Else
                    ' If any part is blank, the code is cleared instead of being built from only
                    ' some parts.
                    txtValCode.Text = ""
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stops at the first failed check, sets r_sErrMsg and returns False. On success r_sErrMsg is
    ''' left as it was.
    ''' </summary>
    Private Function Validation(ByRef r_sErrMsg As String) As Boolean
        Dim bFlag As Boolean = True
        Dim sMsg As String = ""

        If bWSFlag Then
            If CheckTotalAmt() = False Then
                r_sErrMsg = MYLanguage.Str_InvalidKeyInAmt
                Return False
            End If

            If CalcTotalAmt.Value <= 0 Then
                r_sErrMsg = MYLanguage.Str_InvalidWSAmt
                ' Moves focus to the total field so the user can correct it.
                CalcTotalAmt.Focus()
                Return False
            End If

            Dim bIsValid As Boolean = ValidateFWDEntry(sMsg)
            If bIsValid = False Then
                r_sErrMsg = sMsg
                Return False
            End If
        Else
            Dim bIsValid As Boolean = ValidateFWDEntry(sMsg)
            If bIsValid = False Then
                r_sErrMsg = sMsg
                Return False
            End If
        End If

        Return bFlag
    End Function

    ''' <summary>
    ''' Stores the sum in the shared dTotalAmt and compares it for exact equality. With no rows the
    ''' sum is 0, so this passes only when the total is 0, which Validation then rejects as not
    ''' positive.
    ''' </summary>
    Private Function CheckTotalAmt() As Boolean
        CheckTotalAmt = False
        dTotalAmt = 0
        For i = 0 To GridView1.RowCount - 1
            dTotalAmt += GridView1.GetRowCellValue(i, GvFaceValue)
        Next
        If dTotalAmt = CalcTotalAmt.Value Then
            CheckTotalAmt = True
        End If
    End Function

    ''' <summary>
    ''' Bound to both TextChanged and EditValueChanged, so one selection can run this twice. Each
    ''' run clears and refills both lists.
    ''' </summary>
    Private Sub cmbCurrencyPair_EditValueChanged(sender As Object, e As EventArgs) Handles cmbCurrPair.TextChanged, cmbCurrPair.EditValueChanged
        Dim sText As String
        Dim sCurr1, sCurr2 As String
        Try

            cmbHedgeCurr.Properties.Items.Clear()
            cmbSettledCurr.Properties.Items.Clear()

            cmbHedgeCurr.Text = ""
            cmbSettledCurr.Text = ""
            If cmbCurrPair.Text <> "" Then
                ' Splits the looked-up description on "/". For "X/Y", both combos get items X and
                ' Y.
                sText = FendarenServices.UtilityService.GetDesc("qCurrencyPair", "aaDORDAVIOCurrencyPairCalsavo", "qCurrencyPair", cmbCurrPair.Text, "")
                sCurr1 = ClassCommonLib.GetParam(sText, "/", 1).ToString
                sCurr2 = ClassCommonLib.GetParam(sText, "/", 2).ToString
                cmbHedgeCurr.Properties.Items.Add(sCurr1)
                cmbHedgeCurr.Properties.Items.Add(sCurr2)
                cmbSettledCurr.Properties.Items.Add(sCurr1)
                cmbSettledCurr.Properties.Items.Add(sCurr2)
                ' The hedge tag key defaults to the pair text only for a new record that is open.
                If bOpen And bNew Then
                    txtHedgeTagKey.Text = cmbCurrPair.Text
                End If
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub cmbCurrency_EditValueChanged(sender As Object, e As EventArgs) Handles cmbHedgeCurr.EditValueChanged, cmbSettledCurr.EditValueChanged
        Dim sText As String
        Dim sCurr1, sCurr2 As String

        Try
            If cmbCurrPair.Text <> "" Then
                sText = cmbCurrPair.Text
                ' Splits the pair text itself, not the looked-up description.
                sCurr1 = ClassCommonLib.GetParam(sText, "/", 1).ToString
                sCurr2 = ClassCommonLib.GetParam(sText, "/", 2).ToString

                ' Choosing one side sets the settled currency to the other side. For pair X/Y with
                ' hedge Y, the settled currency becomes X. Setting it can raise this handler
                ' again.
                If Not cmbHedgeCurr.EditValue = "" Then
                    If cmbHedgeCurr.Text = sCurr1 Then
                        cmbSettledCurr.Text = sCurr2
                    ElseIf cmbHedgeCurr.Text = sCurr2 Then
                        cmbSettledCurr.Text = sCurr1
                    End If
                End If

                ' Copies the currencies only when both are chosen, since SetValCode needs txtCurr1
                ' and txtCurr2.
                If Not cmbHedgeCurr.EditValue = "" And Not cmbSettledCurr.EditValue = "" Then
                    txtCurr1.Text = cmbHedgeCurr.Text
                    txtCurr2.Text = cmbSettledCurr.Text
                End If
                Call SetValCode()
            End If

        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

End Class
