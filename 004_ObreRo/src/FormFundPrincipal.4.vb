' Event handlers on a partial form keep optional free-text "other" fields in step with their
' dropdowns, and fill a date-of-birth editor from an IC or passport entry. Each combo handler
' enables and highlights its paired field when one fixed index is chosen. For any other index it
' disables the field, clears its text and greys it. Two Leave handlers read the first six
' characters of a 12- or 14-character entry as YYMMDD and set a date editor. Every handler passes
' exceptions to ExceptionPolicy under "PresentationPolicy" and rethrows only when the policy asks.
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Partial Public Class FormFundPrincipal
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Index 2 is the one choice that unlocks TxtOtherMaritalStatus. Every other index, including
    ''' -1 when nothing is selected, falls to Case Else.
    ''' </summary>
    Private Sub cmbMaritalStatus_EditValueChanged(sender As Object, e As EventArgs) Handles CmbMaritalStatus.EditValueChanged
        Try
            Dim selectedIndex As Integer = Me.CmbMaritalStatus.SelectedIndex

            Select Case selectedIndex

                Case 2

                    TxtOtherMaritalStatus.Enabled = True
                    TxtOtherMaritalStatus.BackColor = Color.LightGoldenrodYellow

                Case Else

                    TxtOtherMaritalStatus.Enabled = False
                    ' Clearing the text means a value typed while the field was enabled is not
                    ' kept after the user picks a different status.
                    TxtOtherMaritalStatus.Text = ""
                    TxtOtherMaritalStatus.BackColor = Color.LightGray
            End Select

        Catch ex As Exception
            ' HandleException returns True when the named policy wants the exception propagated. A
            ' bare Throw then rethrows it with its original stack trace; otherwise the error is
            ' swallowed and the form stays open.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the marital status handler, but the unlocking index for TxtOtherRace is 3.
    ''' </summary>
    Private Sub cmbRace_EditValueChanged(sender As Object, e As EventArgs) Handles CmbRace.EditValueChanged
        Try
            Dim selectedIndex As Integer = Me.CmbRace.SelectedIndex

            Select Case selectedIndex

                Case 3

                    TxtOtherRace.Enabled = True
                    TxtOtherRace.BackColor = Color.LightGoldenrodYellow

                Case Else

                    TxtOtherRace.Enabled = False
                    TxtOtherRace.Text = ""
                    TxtOtherRace.BackColor = Color.LightGray
            End Select

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The paired control here is itself a combo, CmbOtherNationality. Clearing its Text resets
    ''' whatever it showed when index 2 is left.
    ''' </summary>
    Private Sub cmbNationality_EditValueChanged(sender As Object, e As EventArgs) Handles CMBNationality.EditValueChanged
        Try
            Dim selectedIndex As Integer = Me.CMBNationality.SelectedIndex

            Select Case selectedIndex

                Case 2  'Other nationality
                    CmbOtherNationality.Enabled = True
                    CmbOtherNationality.BackColor = Color.LightGoldenrodYellow


                Case Else
                    CmbOtherNationality.Enabled = False
                    CmbOtherNationality.Text = ""
                    CmbOtherNationality.BackColor = Color.LightGray

            End Select

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Index 5 unlocks TxtOtherSourceOfIncome. The joint applicant handler below uses the same
    ''' index for its own combo.
    ''' </summary>
    Private Sub cmbSourceOfIncome_EditValueChanged(sender As Object, e As EventArgs) Handles cmbSourceIncome.EditValueChanged
        Try
            Dim selectedIndex As Integer = Me.cmbSourceIncome.SelectedIndex

            Select Case selectedIndex

                Case 5 'Others

                    TxtOtherSourceOfIncome.Enabled = True
                    TxtOtherSourceOfIncome.BackColor = Color.LightGoldenrodYellow

                Case Else

                    TxtOtherSourceOfIncome.Enabled = False
                    TxtOtherSourceOfIncome.Text = ""
                    TxtOtherSourceOfIncome.BackColor = Color.LightGray
            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Index 10 unlocks TxtOtherOccupation, so the "Others" entry must stay at that position in the
    ''' list for this to work.
    ''' </summary>
    Private Sub cmbOccupation_EditValueChanged(sender As Object, e As EventArgs) Handles CmbOccupation.EditValueChanged
        Try
            Dim selectedIndex As Integer = Me.CmbOccupation.SelectedIndex

            Select Case selectedIndex

                Case 10 'Others

                    TxtOtherOccupation.Enabled = True
                    TxtOtherOccupation.BackColor = Color.LightGoldenrodYellow

                Case Else

                    TxtOtherOccupation.Enabled = False
                    TxtOtherOccupation.Text = ""
                    TxtOtherOccupation.BackColor = Color.LightGray
            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so editing CmbEmployerBusinessDetails runs it only if it
    ''' is attached as a handler at run time.
    ''' </summary>
    Private Sub cmbBusinessDetails_EditValueChanged(sender As Object, e As EventArgs)
        Try
            Dim selectedIndex As Integer = Me.CmbEmployerBusinessDetails.SelectedIndex

            Select Case selectedIndex

                Case 2 '"Others"

                    TxtOtherBusinessDetails.Enabled = True
                    TxtOtherBusinessDetails.BackColor = Color.LightGoldenrodYellow

                Case Else

                    TxtOtherBusinessDetails.Enabled = False
                    TxtOtherBusinessDetails.Text = ""
                    TxtOtherBusinessDetails.BackColor = Color.LightGray
            End Select

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Like the business details handler, this has no Handles clause. Index 3 unlocks
    ''' TxtOtherRelation.
    ''' </summary>
    Private Sub cmbRelatedRelationship_EditValueChanged(sender As Object, e As EventArgs)
        Try
            Dim selectedIndex As Integer = Me.CmbRelatedRelationship.SelectedIndex

            Select Case selectedIndex

                Case 3 '"Others"

                    TxtOtherRelation.Enabled = True
                    TxtOtherRelation.BackColor = Color.LightGoldenrodYellow

                Case Else

                    TxtOtherRelation.Enabled = False
                    TxtOtherRelation.Text = ""
                    TxtOtherRelation.BackColor = Color.LightGray
            End Select

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the main applicant's source-of-income handler for the joint applicant, with the same
    ''' unlocking index 5.
    ''' </summary>
    Private Sub cmbJASourceOfIncome_EditValueChanged(sender As Object, e As EventArgs) Handles CmbJointApplicantSourceOfIncome.EditValueChanged
        Try
            Dim selectedIndex As Integer = Me.CmbJointApplicantSourceOfIncome.SelectedIndex

            Select Case selectedIndex

                Case 5  'Others

                    TxtOtherJASourceOfIncome.Enabled = True
                    TxtOtherJASourceOfIncome.BackColor = Color.LightGoldenrodYellow

                Case Else

                    TxtOtherJASourceOfIncome.Enabled = False
                    TxtOtherJASourceOfIncome.Text = ""
                    TxtOtherJASourceOfIncome.BackColor = Color.LightGray
            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Despite its name, this runs on TxtICPassport.Leave, so the date is filled when focus leaves
    ''' the box, not on each keystroke. Only entries of exactly 12 or 14 characters are parsed.
    ''' </summary>
    Private Sub TxtICNumber_EditChanged(sender As Object, e As EventArgs) Handles TxtICPassport.Leave
        Try
            If Me.TxtICPassport.Text.Length = 12 Or Me.TxtICPassport.Text.Length = 14 Then

                Dim strDOB As String = Me.TxtICPassport.EditValue.ToString.Substring(0, 6)

                Dim strTempYear As String = strDOB.ToString.Substring(0, 2)

                Dim intYear As Integer

                ' Takes today's two-digit year, which serves as the pivot for choosing the century
                ' below.
                Dim intCurrentYear As Integer = CInt(Date.Today.ToString("yyMMdd").Substring(0, 2))

                If Not IsNumeric(strTempYear) Then Exit Sub

                ' A two-digit year greater than today's two-digit year is placed in the 1900s;
                ' otherwise it goes in the 2000s. For example, if today's two-digit year were 10,
                ' a prefix of 87 gives 10 - 87 < 0, so 1987, while 05 gives 2005.
                If intCurrentYear - CDbl(strTempYear) < 0 Then

                    ' The concatenated string, such as "1987", is implicitly converted to Integer
                    ' on assignment.
                    intYear = "19" & strTempYear
                Else
                    intYear = "20" & strTempYear
                End If

                ' The two-character substring is converted to Integer here. A non-digit pair such
                ' as "AB" raises an exception, which is routed to the Catch block.
                Dim intMonth As Integer = strDOB.Substring(2, 2)

                If Not IsNumeric(intMonth) Then Exit Sub

                Dim intDays As Integer = strDOB.Substring(4, 2)

                If Not IsNumeric(intDays) Then Exit Sub

                ' This guard rejects out-of-range months and days but not impossible dates. For
                ' "870231", month 2 and day 31 pass, New Date throws, and the exception goes to
                ' the policy handler.
                If intYear < 1753 Or intYear > 9999 Or intMonth < 1 Or intMonth > 12 Or intDays < 1 Or intDays > 31 Then
                    Exit Sub
                End If
                ' This overwrites any date already in dtDOB whenever a parseable IC value is left,
                ' including one the user set by hand.
                Me.dtDOB.DateTime = New Date(CInt(intYear), CInt(intMonth), CInt(intDays))

            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Same parsing as TxtICNumber_EditChanged, applied to the joint applicant's IC box on Leave.
    ''' </summary>
    Private Sub TxtICNumberJointApplicant_EditChanged(sender As Object, e As EventArgs) Handles TxtJointApplicantICPassport.Leave
        Try
            If Me.TxtJointApplicantICPassport.Text.Length = 12 Or Me.TxtJointApplicantICPassport.Text.Length = 14 Then

                Dim strDOB As String = Me.TxtJointApplicantICPassport.EditValue.ToString.Substring(0, 6)

                Dim strTempYear As String = strDOB.ToString.Substring(0, 2)

                Dim intYear As Integer

                Dim intCurrentYear As Integer = CInt(Date.Today.ToString("yyMMdd").Substring(0, 2))

                If Not IsNumeric(strTempYear) Then Exit Sub

                ' The same century pivot applies: a prefix above today's two-digit year maps to
                ' 19xx, otherwise to 20xx.
                If intCurrentYear - CDbl(strTempYear) < 0 Then

                    intYear = "19" & strTempYear
                Else
                    intYear = "20" & strTempYear
                End If

                Dim intMonth As Integer = strDOB.Substring(2, 2)

                If Not IsNumeric(intMonth) Then Exit Sub

                Dim intDays As Integer = strDOB.Substring(4, 2)

                If Not IsNumeric(intDays) Then Exit Sub

                If intYear < 1753 Or intYear > 9999 Or intMonth < 1 Or intMonth > 12 Or intDays < 1 Or intDays > 31 Then
                    Exit Sub
                End If
                ' This writes only dtJointApplicantDOB; the main applicant's dtDOB is unaffected.
                Me.dtJointApplicantDOB.DateTime = New Date(CInt(intYear), CInt(intMonth), CInt(intDays))

            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

End Class
