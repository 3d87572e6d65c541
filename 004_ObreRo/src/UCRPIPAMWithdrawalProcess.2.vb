' Records and reviews fund withdrawal requests in a user control. It builds an in-memory table
' schema for the capital grid, fills the grid, resets the entry controls and shows counts of
' pending requests read from the database. On Load the schema is created first and then Initialize
' runs, so the grid and counters are set up after the columns exist. The fund code combo is filled
' only when one of its buttons is pressed, through LoadCMB. Users holding a particular role see
' fewer tab pages and no counter buttons.
Imports System.Transactions
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports DevExpress.Data
Imports PelnoVik


Partial Public Class UCRPIPAMWithdrawalProcess
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Field initializers run before the constructor body, so these three dates are fetched once
    ''' per control instance and are not refreshed later; dtBoBizDateCycle2 is used as the default
    ''' request date.
    ''' </summary>
    Dim dtBoBizDateCycle1 As DateTime = FendarenServices.UtilityService.GetBoBizDate(0, 0)
    Dim dtBoBizDateCycle2 As DateTime = FendarenServices.UtilityService.GetBoBizDate(1, 0)
    Dim dtLastBizDateCycle2 As DateTime = FendarenServices.UtilityService.GetBoBizDate(1, -1)
    ''' <summary>
    ''' Replaced with a fresh table, with the full column schema, by CreateTemporaryTable on every
    ''' Load.
    ''' </summary>
    Dim dtCapital As New DataTable
    Dim LastNav As Double = 0
    Dim LastExchgRate As Double = 0

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ApplyUIText()

        ' Handlers are attached only after InitializeComponent, because the combo does not exist
        ' before that call.
        AddHandler cmbFundCode.ButtonPressed, AddressOf cmbControl_ButtonPressed
        AddHandler cmbFundCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue

    End Sub

    ''' <summary>
    ''' Mixes localized captions with fixed English text; the NAV and exchange-rate labels start
    ''' blank.
    ''' </summary>
    Private Sub ApplyUIText()
        LblFundCode.Text = MYLanguage.Lbl_FundCode
        lblFundName.Text = MYLanguage.Lbl_FundName

        LblNotificationDate.Text = "Request Date:"
        LblAmount.Text = MYLanguage.Lbl_Amount
        lblType.Text = MYLanguage.Lbl_Type
        lblRemark.Text = MYLanguage.Lbl_Remarks
        lblBatch.Text = "Batch:"
        lcNAV.Text = ""
        lcExchgRate.Text = ""

        btnSave.Text = MYLanguage.Btn_Save
        btnSave.SuperTip = GetSuperTips(MYLanguage.Stt_Save, MYLanguage.Stc_Save)

        btnRemove.Text = MYLanguage.Btn_Remove
        btnRemove.SuperTip = GetSuperTips(MYLanguage.Stt_RemoveRow, MYLanguage.Stc_RemoveRow)

        btnToGrid.Text = "To Grid"
        btnToGrid.SuperTip = GetSuperTips(MYLanguage.Stt_SavetoGrid, MYLanguage.Stc_SavetoGrid)

        btnBatchUpload.Text = MYLanguage.Btn_BatchUpload + " To Grid"
        btnBatchUpload.SuperTip = GetSuperTips(MYLanguage.Stt_BatchUpload, MYLanguage.Stc_BatchUpload)

        btnGenFile.Text = "Generate Batch Upload Format"
        btnGenFile.SuperTip = GetSuperTips(MYLanguage.Stt_GenerateExcel, MYLanguage.Stc_GenerateExcel)

        btnFRXMYR.Text = "Withdrawal Process Form"
        btnFRXMYR.SuperTip = GetSuperTips("Withdrawal Process Form", "Click to Open form to insert buy/sell rate, charges and process withdrawal.")


        ceSelectAll.Text = "Select All"

        btnPrint.Text = MYLanguage.Btn_PrintToExcel
        btnPrint.SuperTip = GetSuperTips(MYLanguage.Stt_PrintExcel, MYLanguage.Stc_PrintExcel)

        gvSelect.Caption = MYLanguage.Col_Select
        gvqFundCode.Caption = MYLanguage.Col_FundCode
        gvFundName.Caption = MYLanguage.Col_FundName
        gvNotificationDate.Caption = "Request Date"
        gvAmount.Caption = "Request Amount (USD)"
        gvType.Caption = MYLanguage.Col_Type
        gvStatus.Caption = MYLanguage.Col_Status

        gvExpMngFee.Caption = MYLanguage.Col_ManagementFee
        gvExpPerformanceFee.Caption = "Performance Fee"
        gvExpBankCharges.Caption = MYLanguage.Col_BankCharges
        gvRemark.Caption = MYLanguage.Col_Remarks
        gvqBatchID.Caption = "Batch ID"
        gvReportDateOne.Caption = "Payment Clearance Date"

    End Sub

    ''' <summary>
    ''' Resets every input to its default and refreshes the counters, so it can be called again to
    ''' clear the form.
    ''' </summary>
    Public Sub Initialize()
        Try

            ' The data source is detached before LoadGrid so the grid does not keep showing stale
            ' rows while it reloads.
            gcCapital.DataSource = Nothing
            LoadGrid("N/A", "W")
            gvProcessDate.Visible = False
            cmbFundCode.SetMyValue("")
            txtFundName.Text = ""
            dtpNotificationDate.EditValue = dtBoBizDateCycle2
            txtAmount.Value = Nothing
            rgType.SelectedIndex = -1
            txtRemark.Text = ""
            cmbBatch.SetMyValue("")
            ceSelectAll.Checked = False

            ' Full rows are fetched only to be counted; the button caption shows Rows.Count, for
            ' example "(3) Waiting For Batching".
            Dim dtCount As DataTable = FendarenServices.UtilityService.GetDynamicData("select * from TmpCYDATRAWithdrawalProcess where Status = 'S' and qBatchID = 'N/A'")
            btnNotification.Text = "(" & dtCount.Rows.Count & ") Waiting For Batching"

            Dim dtCount1 As DataTable = FendarenServices.UtilityService.GetDynamicData("select * from TmpCYDATRAWithdrawalProcess where Status = 'W' and qBatchID = 'N/A'")
            btnNotifApproval.Text = "(" & dtCount1.Rows.Count & ") Waiting For Approval"

            'validate UserRole 
            Dim UID As String = SecurityManager.CurrentUser.U_ID
            ' Single quotes in the user ID are doubled so the value stays inside the SQL string
            ' literal.
            Dim dtRole As DataTable = FendarenServices.UtilityService.GetDynamicData("select * from _User_UserRole where U_ID = '" & Replace(UID, "'", "''") & "' and qRoleID = 'CustomerServiceTeam'")
            ' Any matching row hides tabs 2 to 5 and both counter buttons; nothing in this method
            ' shows them again, so they stay hidden for this instance.
            If dtRole.Rows.Count > 0 Then
                XtraTabPage2.PageVisible = False
                XtraTabPage3.PageVisible = False
                XtraTabPage4.PageVisible = False
                XtraTabPage5.PageVisible = False
                btnNotifApproval.Visible = False
                btnNotification.Visible = False
            End If

        Catch ex As Exception
            ' HandleException returns True when the policy asks for a rethrow; a bare Throw keeps
            ' the original stack trace.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' The order matters, because Initialize expects the table schema to exist already.
    ''' </summary>
    Private Sub UCRPIPAMWithdrawalProcess_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CreateTemporaryTable()
        Initialize()
    End Sub

    Private Sub CreateTemporaryTable()
        Try
            ' A new table replaces the old one, so any rows it held are discarded.
            dtCapital = New DataTable
            dtCapital.TableName = "dtCapital"

            ' Select is Boolean to drive the checkbox column; columns added without a type default
            ' to String.
            dtCapital.Columns.Add("Select", GetType(Boolean))
            dtCapital.Columns.Add("qFundCode")
            dtCapital.Columns.Add("FundName")
            dtCapital.Columns.Add("NotificationDate", GetType(DateTime))
            dtCapital.Columns.Add("ProcessDate", GetType(DateTime))
            dtCapital.Columns.Add("Amount", GetType(Decimal))
            dtCapital.Columns.Add("Type")
            dtCapital.Columns.Add("Remark")
            dtCapital.Columns.Add("Status")
            dtCapital.Columns.Add("qTempTrnID")
            dtCapital.Columns.Add("qBatchID")

            dtCapital.Columns.Add("ExpMngFee", GetType(Decimal))
            dtCapital.Columns.Add("ExpPerformanceFee", GetType(Decimal))
            dtCapital.Columns.Add("ExpBankCharges", GetType(Decimal))
            dtCapital.Columns.Add("ReportDateOne", GetType(DateTime))
            dtCapital.Columns.Add("ReportDateTwo", GetType(DateTime))
            dtCapital.Columns.Add("ChequeNo")
            dtCapital.Columns.Add("ChequeDate", GetType(DateTime))


        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Sub

    ''' <summary>
    ''' Late binding on Object reads the control name and falls back to properties.name when it is
    ''' empty. The comparison is case-insensitive through UCase, and any name other than CmbFundCode
    ''' does nothing.
    ''' </summary>
    Private Sub LoadCMB(ByVal v_ObjCmb As Object, Optional ByVal v_sKey As String = Nothing)
        Try

            Dim sCmbName As String = v_ObjCmb.name
            If Len(sCmbName) = 0 Then sCmbName = v_ObjCmb.properties.name
            Select Case UCase(sCmbName)
                Case UCase("CmbFundCode")
                    QuickCMBLoad("FUNDSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0)

            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub cmbControl_ButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' The Combo button and every kind except Delete load the list and open the popup;
            ' Delete is left with no action.
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Combo Then
                LoadCMB(sender)
                sender.ShowPopup()
            ElseIf e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete Then
            Else
                LoadCMB(sender)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Class
