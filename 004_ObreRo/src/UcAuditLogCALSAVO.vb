' Shows audit log rows for a chosen date range, optionally narrowed by a user and a table picked
' from lookup lists. The constructor sets localized captions and attaches one shared pair of
' handlers to both lookups. The handlers fill a lookup only when its ellipsis button is pressed or
' text is typed, through LoadCMB. The Load event presets a three-day range, and BtnLoad runs
' LoadGrid, which picks one of four service queries based on which filters are filled. Every
' handler hands exceptions to the "PresentationPolicy" exception policy.
Imports FendarenControls
Imports ZallaNia
Imports FendarenCommonLib.ModReport
Imports FendarenCommonLib.GridControlLib
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Public Class UcAuditLogCALSAVO
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public Sub New()
        'This call is required by the designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call.
        ApplyUIText()
        ' Both lookups share these handlers, and LoadCMB tells them apart only by control name, so
        ' renaming either lookup in the designer would stop its list from loading.
        AddHandler CmbUser.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbUser.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbTable.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbTable.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
    End Sub

    Private Sub ApplyUIText()
        Me.Text = MainMdl.MYLanguage.Str_UserAuthenticationLog
        GrpFilterCriteria.Text = MainMdl.MYLanguage.Hdr_FilterCriteria
        LblUser.Text = MainMdl.MYLanguage.Lbl_UserID
        LblDataRange.Text = MainMdl.MYLanguage.Lbl_DateRange
        LblTable.Text = MainMdl.MYLanguage.Lbl_TableName

        GvColEventID.Caption = MainMdl.MYLanguage.Col_EventID
        GvColActionDate.Caption = MainMdl.MYLanguage.Col_EventTime
        GvColActionType.Caption = MainMdl.MYLanguage.Col_EventType
        GvColStatementQuery.Caption = MainMdl.MYLanguage.Col_StatementQuery
        GvColStatementValues.Caption = MainMdl.MYLanguage.Col_StatementValues
        GvColTableName.Caption = MainMdl.MYLanguage.Col_Table
        GvColUserID.Caption = MainMdl.MYLanguage.Col_User
        GvColIPAddress.Caption = MainMdl.MYLanguage.Col_IPAddress

        BtnLoad.Text = MainMdl.MYLanguage.Btn_Import
        BtnPrintPreview.Text = MainMdl.MYLanguage.Btn_Preview
        CmbUser.SuperTip = GetSuperTips(MainMdl.MYLanguage.Stt_UserID, MainMdl.MYLanguage.Stc_UserID)
        CmbTable.SuperTip = GetSuperTips(MainMdl.MYLanguage.Stt_Table, MainMdl.MYLanguage.Stc_Table)
    End Sub

    Private Sub LoadCMB(ByVal v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional ByVal v_sKey As String = Nothing)
        Try
            ' The name is upper-cased, so the match ignores case; a lookup with any other name
            ' falls through and loads nothing, with no error.
            Select Case v_ObjCmb.Name.ToUpper
                Case "CMBUSER"
                    ' v_sKey is the typed text from the ProcessNewValue path, or Nothing from the
                    ' ellipsis path.
                    QuickCMBLoad("USERSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
                Case "CMBTABLE"
                    QuickCMBLoad("AUDITLOGTABLE", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)
            End Select

        Catch ex As Exception
            ' HandleException returns True when the policy asks for a rethrow; otherwise the
            ' exception is absorbed here and the control carries on.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub CmbControl_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                ' sender is typed as Object, so ShowPopup below is resolved at run time against
                ' the lookup that raised the event.
                LoadCMB(sender)
                ' The list is reloaded before the popup opens, so it always shows freshly loaded
                ' rows.
                sender.ShowPopup()
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub CmbControl_ProcessNewValue(sender As Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        Try
            ' Text that is not in the list raises ProcessNewValue; it is passed on as the key, and
            ' the popup reopens with the matching rows. Empty text skips the reload.
            If sender.Text <> Nothing Then
                LoadCMB(sender, CStr(sender.text))
                sender.ShowPopup()
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnPrintPreview_Click(sender As Object, e As EventArgs) Handles BtnPrintPreview.Click
        Try
            GridData.ShowPrintPreview()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub UcAuditLogCALSAVO_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            DtEnd.DateTime = Date.Now
            ' Default range: if it is now the 10th at 14:00, the start is the 7th at 14:00, but
            ' LoadGrid uses only the dates, so the query covers the 7th through the 10th.
            DtStart.DateTime = DateAdd(DateInterval.Day, -3, Date.Now)
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnLoad_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnLoad.Click
        Try
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub LoadGrid()
        Try
            Dim dsGrid As New PelnoVik.RS_Setting.dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable
            ' The end bound is the end date plus one day minus one tick, which is 23:59:59.9999999
            ' on the end day, so the whole last day is included. If no branch matches, dsGrid
            ' stays the empty table created above, and the grid shows no rows.
            If CmbUser.Text.Length > 0 AndAlso CmbTable.Text.Length > 0 AndAlso DtStart.EditValue <> Nothing AndAlso DtEnd.EditValue <> Nothing Then
                dsGrid = PelnoVik.FendarenServices.SettingService.GetaaDORDAVIOAuditLogByDateRangeUserTable(DtStart.DateTime.Date, DtEnd.DateTime.Date.AddDays(1).AddTicks(-1), CmbUser.Text, CmbTable.Text)
            ElseIf CmbUser.Text.Length > 0 AndAlso CmbTable.EditValue = Nothing AndAlso DtStart.EditValue <> Nothing AndAlso DtEnd.EditValue <> Nothing Then
                dsGrid = PelnoVik.FendarenServices.SettingService.GetaaDORDAVIOAuditLogByDateRangeUser(DtStart.DateTime.Date, DtEnd.DateTime.Date.AddDays(1).AddTicks(-1), CmbUser.Text)
            ElseIf CmbUser.EditValue = Nothing AndAlso CmbTable.Text.Length > 0 AndAlso DtStart.EditValue <> Nothing AndAlso DtEnd.EditValue <> Nothing Then
                dsGrid = PelnoVik.FendarenServices.SettingService.GetaaDORDAVIOAuditLogByDateRangeTable(DtStart.DateTime.Date, DtEnd.DateTime.Date.AddDays(1).AddTicks(-1), CmbTable.Text)
            ElseIf CmbUser.EditValue = Nothing AndAlso CmbTable.EditValue = Nothing AndAlso DtStart.EditValue <> Nothing AndAlso DtEnd.EditValue <> Nothing Then
                dsGrid = PelnoVik.FendarenServices.SettingService.GetaaDORDAVIOAuditLogByDateRange(DtStart.DateTime.Date, DtEnd.DateTime.Date.AddDays(1).AddTicks(-1))
            End If

            ' The grid first drops its old binding, then binds the new table, and BestFitColumns
            ' resizes the columns to the new content.
            GridData.DataSource = Nothing
            GridData.DataSource = dsGrid
            GridViewData.BestFitColumns()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
End Class
