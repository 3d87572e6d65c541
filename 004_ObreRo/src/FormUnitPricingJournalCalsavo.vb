' Edits the unit pricing journal account mapping for one journal group, either ACR or PMT. The
' constructor sets captions, resets the filter and grid, and fills the GL chart lookup. Choosing a
' group loads that group's rows from the unit pricing service into the grid, and the table is kept
' in DT. Save validates the grid, sends the grid's table back to the service, and resets the form
' only when the update reports success. Clear resets the form without saving.
Imports DevExpress.XtraEditors
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports FendarenCommonLib
Imports ZallaNia
Imports PelnoVik
Public Class FormUnitPricingJournalCalsavo
    Private DT As New RS_JALVIVIK.DsProGenUp.BoAAAUPricingJournalCalsavoDataTable
    Private DR As RS_JALVIVIK.DsProGenUp.BoAAAUPricingJournalCalsavoRow
    Public Sub New()
        InitializeComponent()
        ApplyUIText()
        Initialise()
        Me.CenterToScreen()
        LoadCMB(cmbGLChart)
    End Sub
    Private Sub Initialise()
        cmbJournalGrp.SelectedIndex = -1
        gcUPJournal.DataSource = Nothing
    End Sub
    Private Sub ApplyUIText()
        With MYLanguage
            lblJournalGrpID.Text = .Lbl_JournalGroupID
            cmbJournalGrp.Text = .Str_JournalGroup
            ' The group choices are added here, so this method must run only once. A second call
            ' would list ACR and PMT twice.
            cmbJournalGrp.Properties.Items.Add("ACR")
            cmbJournalGrp.Properties.Items.Add("PMT")
            BtnSave.Text = .Btn_Save
            btnClear.Text = .Btn_Clear
            gccUPricingColName.Caption = .Col_UPColName
            gccDebitGLCode.Caption = .Str_DebitGLCode
            gccCreditGLCode.Caption = .Str_CreditGLCode
            gccDescription.Caption = .Col_Description
            gccGSTDebitGLCode.Caption = "GST Debit GL Code"
            gccGSTCreditGLCode.Caption = "GST Credit GL Code"
            gccGSTFlagField.Caption = "GST Flag Field"
            gccSvcNGSTDebitGLCode.Caption = "Svc. + GST Debit GL Code"
            gccSvcNGSTCreditGLCode.Caption = "Svc. + GST Credit GL Code"
            Me.Text = .Hdr_UPJournalCALSAVO
            grpUPJournal.Text = .Str_JournalDetails
            grpFilter.Text = .Hdr_FilterCriteria
            LblTitle.Text = .Hdr_UPJournalCALSAVO
            cmbJournalGrp.SuperTip = GetSuperTips(.Stt_UPJournalGrp, .Stc_UPJournalGrp)
            BtnSave.SuperTip = GetSuperTips(.Stt_Save, .Stc_Save)
            btnClear.SuperTip = GetSuperTips(.Stt_Clear, .Stc_Reset)
        End With
    End Sub
    Private Sub LoadUPJournal()
        ' Initialise sets the index to -1, which can raise SelectedIndexChanged. This guard turns
        ' that reset into a no-op instead of a service call.
        If cmbJournalGrp.SelectedIndex <> -1 Then

            gcUPJournal.DataSource = Nothing
            ' EditValue is the chosen group text, for example "PMT", so only that group's rows are
            ' fetched.
            DT = FendarenServices.UnitPricingService.GetUPJournalCalsavoByJournalGrp(cmbJournalGrp.EditValue)
            gcUPJournal.DataSource = DT
            gvUPJournal.BestFitColumns()
        End If
    End Sub
    Private Sub LoadCMB(ByVal v_ObjCmb As Object, Optional ByVal v_sKey As String = Nothing)
        ' The name is upper-cased, so any casing of cmbGLChart matches. Combos with other names
        ' are left untouched.
        Select Case UCase(v_ObjCmb.Name)
            Case "CMBGLCHART"
                Dim _ResultData As New RS_UtilityService.dsCALSAVOGeneral.GeneralLookUpDataTable
                _ResultData = FendarenServices.UtilityService.GetLookUpData("qGLCode|Description", "BoAAAGLChartCalsavo", v_sKey, Nothing, Nothing, Nothing)
                Dim dr As RS_UtilityService.dsCALSAVOGeneral.GeneralLookUpRow
                dr = _ResultData.NewGeneralLookUpRow
                dr("qGLCode") = ""
                dr("Description") = "Not Applicable"
                ' A blank-code row labelled "Not Applicable" goes at index 0, so it is listed
                ' first, ahead of the real GL codes.
                _ResultData.Rows.InsertAt(dr, 0)
                ' The field list matches the one requested from the lookup, so each column lines
                ' up with its header and size.
                SetCMB(v_ObjCmb, _ResultData, "qGLCode|Description", "GLCode| Description", "100|300", 0, 0)
        End Select
    End Sub
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Try
            Initialise()
        Catch ex As Exception
            ' The exception policy decides whether the error is only handled or rethrown. A bare
            ' Throw keeps the original stack trace.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub cmbJournalGrp_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbJournalGrp.SelectedIndexChanged
        Try
            LoadUPJournal()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' Validation failure stops the save before anything reaches the service.
            If dvpUPJournal.Validate Then
                DT = CType(gcUPJournal.DataSource, RS_JALVIVIK.DsProGenUp.BoAAAUPricingJournalCalsavoDataTable)
                If FendarenServices.UnitPricingService.UpdateUPJournal(DT) Then
                    MessageBox.Show(MYLanguage.Str_Done & "!", MYLanguage.Hdr_Save, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' The form resets only after a successful update. If the update returns False,
                    ' the edited rows stay in the grid.
                    Initialise()
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
End Class
