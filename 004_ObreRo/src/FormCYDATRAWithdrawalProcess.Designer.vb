<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCYDATRAWithdrawalProcess
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCYDATRAWithdrawalProcess))
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.btnReport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnGenFee = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.btnReject = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.btnApprove = New DevExpress.XtraEditors.SimpleButton()
        Me.ceSelectAll = New DevExpress.XtraEditors.CheckEdit()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ceClientRate = New DevExpress.XtraEditors.CalcEdit()
        Me.btnUploadWithdrawal = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.ceCounterRate = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.ceMYRCharges = New DevExpress.XtraEditors.CalcEdit()
        Me.ceBankRate = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.teFRXGain = New DevExpress.XtraEditors.TextEdit()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.ceUSDCharges = New DevExpress.XtraEditors.CalcEdit()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.gcCapital = New DevExpress.XtraGrid.GridControl()
        Me.gvCapital = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvSelect = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.gvqFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvFundName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvNotificationDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvSoldOff = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvqTempTrnID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvqBatchID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvPureGrossAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvExpMngFee = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvExpPerformanceFee = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvGrossAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvExpBankCharges = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvExpBankChargesMYR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvNetAmountMYR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvPaymentMode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvChequeNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvChequeDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvRemark = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvReportDateOne = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraScrollableControl1.SuspendLayout()
        CType(Me.ceSelectAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.ceClientRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCounterRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMYRCharges.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBankRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teFRXGain.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceUSDCharges.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.gcCapital, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCapital, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel1})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl", "DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl", "DevExpress.XtraBars.ToolbarForm.ToolbarFormControl"})
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.DockPanel1.ID = New System.Guid("24b3c1e9-9668-46c8-9385-7cc171b1bb93")
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(369, 200)
        Me.DockPanel1.Size = New System.Drawing.Size(316, 632)
        Me.DockPanel1.Text = "DockPanel1"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.XtraTabControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(3, 46)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(309, 583)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(309, 583)
        Me.XtraTabControl1.TabIndex = 87
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage1.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage1.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage1.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage1.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage1.Controls.Add(Me.btnReport)
        Me.XtraTabPage1.Controls.Add(Me.btnGenFee)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(307, 560)
        Me.XtraTabPage1.Text = "Fees and Report"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(85, 160)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(142, 13)
        Me.LabelControl8.TabIndex = 12
        Me.LabelControl8.Text = "Click to generate excel report"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(44, 38)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(244, 13)
        Me.LabelControl5.TabIndex = 11
        Me.LabelControl5.Text = "Click to generate fee based on Stock Sold Off Date"
        '
        'btnReport
        '
        Me.btnReport.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnReport.ImageOptions.Image = CType(resources.GetObject("btnReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnReport.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnReport.Location = New System.Drawing.Point(85, 179)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(145, 75)
        Me.btnReport.TabIndex = 10
        Me.btnReport.Text = "btnReport"
        '
        'btnGenFee
        '
        Me.btnGenFee.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnGenFee.ImageOptions.Image = CType(resources.GetObject("btnGenFee.ImageOptions.Image"), System.Drawing.Image)
        Me.btnGenFee.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnGenFee.Location = New System.Drawing.Point(85, 57)
        Me.btnGenFee.Name = "btnGenFee"
        Me.btnGenFee.Size = New System.Drawing.Size(145, 75)
        Me.btnGenFee.TabIndex = 9
        Me.btnGenFee.Text = "btnGenFee"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage2.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage2.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage2.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage2.Controls.Add(Me.XtraScrollableControl1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(267, 560)
        Me.XtraTabPage2.TabPageWidth = 70
        Me.XtraTabPage2.Text = "Checker"
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Controls.Add(Me.btnReject)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl9)
        Me.XtraScrollableControl1.Controls.Add(Me.btnApprove)
        Me.XtraScrollableControl1.Controls.Add(Me.ceSelectAll)
        Me.XtraScrollableControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(267, 560)
        Me.XtraScrollableControl1.TabIndex = 85
        '
        'btnReject
        '
        Me.btnReject.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnReject.ImageOptions.Image = CType(resources.GetObject("btnReject.ImageOptions.Image"), System.Drawing.Image)
        Me.btnReject.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnReject.Location = New System.Drawing.Point(78, 189)
        Me.btnReject.Name = "btnReject"
        Me.btnReject.Size = New System.Drawing.Size(145, 75)
        Me.btnReject.TabIndex = 18
        Me.btnReject.Text = "btnReject"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(8, 26)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(302, 13)
        Me.LabelControl9.TabIndex = 17
        Me.LabelControl9.Text = "Please select the request before click Approve / Reject button."
        '
        'btnApprove
        '
        Me.btnApprove.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnApprove.ImageOptions.Image = CType(resources.GetObject("btnApprove.ImageOptions.Image"), System.Drawing.Image)
        Me.btnApprove.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnApprove.Location = New System.Drawing.Point(78, 108)
        Me.btnApprove.Name = "btnApprove"
        Me.btnApprove.Size = New System.Drawing.Size(145, 75)
        Me.btnApprove.TabIndex = 16
        Me.btnApprove.Text = "Approve"
        '
        'ceSelectAll
        '
        Me.ceSelectAll.Location = New System.Drawing.Point(78, 75)
        Me.ceSelectAll.Name = "ceSelectAll"
        Me.ceSelectAll.Properties.Caption = "Select All"
        Me.ceSelectAll.Size = New System.Drawing.Size(75, 18)
        Me.ceSelectAll.TabIndex = 15
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage3.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage3.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage3.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage3.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage3.Controls.Add(Me.ceClientRate)
        Me.XtraTabPage3.Controls.Add(Me.btnUploadWithdrawal)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage3.Controls.Add(Me.ceCounterRate)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl7)
        Me.XtraTabPage3.Controls.Add(Me.ceMYRCharges)
        Me.XtraTabPage3.Controls.Add(Me.ceBankRate)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage3.Controls.Add(Me.teFRXGain)
        Me.XtraTabPage3.Controls.Add(Me.btnRefresh)
        Me.XtraTabPage3.Controls.Add(Me.ceUSDCharges)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(307, 560)
        Me.XtraTabPage3.Text = "Upload Final Result"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(24, 22)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Counter Rate :"
        '
        'ceClientRate
        '
        Me.ceClientRate.Location = New System.Drawing.Point(156, 71)
        Me.ceClientRate.Name = "ceClientRate"
        Me.ceClientRate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ceClientRate.Properties.Appearance.Options.UseBackColor = True
        Me.ceClientRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceClientRate.Properties.DisplayFormat.FormatString = "N12"
        Me.ceClientRate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceClientRate.Properties.EditFormat.FormatString = "N12"
        Me.ceClientRate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceClientRate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceClientRate.Size = New System.Drawing.Size(139, 20)
        Me.ceClientRate.TabIndex = 5
        '
        'btnUploadWithdrawal
        '
        Me.btnUploadWithdrawal.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnUploadWithdrawal.ImageOptions.Image = CType(resources.GetObject("btnUploadWithdrawal.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUploadWithdrawal.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnUploadWithdrawal.Location = New System.Drawing.Point(71, 344)
        Me.btnUploadWithdrawal.Name = "btnUploadWithdrawal"
        Me.btnUploadWithdrawal.Size = New System.Drawing.Size(145, 75)
        Me.btnUploadWithdrawal.TabIndex = 10
        Me.btnUploadWithdrawal.Text = "btnUploadWithdrawal"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(9, 192)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(137, 13)
        Me.LabelControl6.TabIndex = 82
        Me.LabelControl6.Text = "CYDATRA Forex Gain&Loss (MYR):"
        '
        'ceCounterRate
        '
        Me.ceCounterRate.Location = New System.Drawing.Point(156, 19)
        Me.ceCounterRate.Name = "ceCounterRate"
        Me.ceCounterRate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.ceCounterRate.Properties.Appearance.Options.UseBackColor = True
        Me.ceCounterRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceCounterRate.Properties.DisplayFormat.FormatString = "N12"
        Me.ceCounterRate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCounterRate.Properties.EditFormat.FormatString = "N12"
        Me.ceCounterRate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCounterRate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceCounterRate.Size = New System.Drawing.Size(139, 20)
        Me.ceCounterRate.TabIndex = 3
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(24, 141)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(102, 13)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Bank Charges (MYR):"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(24, 74)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl7.TabIndex = 84
        Me.LabelControl7.Text = "Client Rate :"
        '
        'ceMYRCharges
        '
        Me.ceMYRCharges.Location = New System.Drawing.Point(156, 138)
        Me.ceMYRCharges.Name = "ceMYRCharges"
        Me.ceMYRCharges.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.ceMYRCharges.Properties.Appearance.Options.UseBackColor = True
        Me.ceMYRCharges.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMYRCharges.Properties.DisplayFormat.FormatString = "N2"
        Me.ceMYRCharges.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMYRCharges.Properties.EditFormat.FormatString = "N2"
        Me.ceMYRCharges.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMYRCharges.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceMYRCharges.Size = New System.Drawing.Size(139, 20)
        Me.ceMYRCharges.TabIndex = 6
        '
        'ceBankRate
        '
        Me.ceBankRate.Location = New System.Drawing.Point(156, 45)
        Me.ceBankRate.Name = "ceBankRate"
        Me.ceBankRate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.ceBankRate.Properties.Appearance.Options.UseBackColor = True
        Me.ceBankRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceBankRate.Properties.DisplayFormat.FormatString = "N12"
        Me.ceBankRate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceBankRate.Properties.EditFormat.FormatString = "N12"
        Me.ceBankRate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceBankRate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceBankRate.Size = New System.Drawing.Size(139, 20)
        Me.ceBankRate.TabIndex = 4
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(24, 115)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(104, 13)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Bank Charges (USD) :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(24, 48)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Treasury Rate :"
        '
        'teFRXGain
        '
        Me.teFRXGain.Enabled = False
        Me.teFRXGain.Location = New System.Drawing.Point(156, 189)
        Me.teFRXGain.Name = "teFRXGain"
        Me.teFRXGain.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.teFRXGain.Properties.Appearance.Options.UseBackColor = True
        Me.teFRXGain.Properties.Appearance.Options.UseTextOptions = True
        Me.teFRXGain.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.teFRXGain.Properties.DisplayFormat.FormatString = "N2"
        Me.teFRXGain.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.teFRXGain.Properties.EditFormat.FormatString = "N2"
        Me.teFRXGain.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.teFRXGain.Properties.Mask.EditMask = "n2"
        Me.teFRXGain.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.teFRXGain.Size = New System.Drawing.Size(139, 20)
        Me.teFRXGain.TabIndex = 83
        '
        'btnRefresh
        '
        Me.btnRefresh.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnRefresh.ImageOptions.Image = CType(resources.GetObject("btnRefresh.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRefresh.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnRefresh.Location = New System.Drawing.Point(71, 241)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(145, 75)
        Me.btnRefresh.TabIndex = 8
        Me.btnRefresh.Text = "btnRefresh"
        '
        'ceUSDCharges
        '
        Me.ceUSDCharges.Location = New System.Drawing.Point(156, 112)
        Me.ceUSDCharges.Name = "ceUSDCharges"
        Me.ceUSDCharges.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.ceUSDCharges.Properties.Appearance.Options.UseBackColor = True
        Me.ceUSDCharges.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceUSDCharges.Properties.DisplayFormat.FormatString = "N2"
        Me.ceUSDCharges.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceUSDCharges.Properties.EditFormat.FormatString = "N2"
        Me.ceUSDCharges.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceUSDCharges.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceUSDCharges.Size = New System.Drawing.Size(139, 20)
        Me.ceUSDCharges.TabIndex = 5
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage4.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage4.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage4.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage4.Controls.Add(Me.LabelControl12)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl11)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage4.Controls.Add(Me.btnUpdate)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(267, 560)
        Me.XtraTabPage4.Text = "Edit Mode"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(49, 79)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(235, 13)
        Me.LabelControl12.TabIndex = 21
        Me.LabelControl12.Text = "Cheque Date and Payment Reference Date only."
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(49, 60)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(221, 13)
        Me.LabelControl11.TabIndex = 20
        Me.LabelControl11.Text = "Please note that, can update ChequeNumber,"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(49, 41)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(201, 13)
        Me.LabelControl10.TabIndex = 19
        Me.LabelControl10.Text = "Click Update button to update the details:"
        '
        'btnUpdate
        '
        Me.btnUpdate.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnUpdate.ImageOptions.Image = CType(resources.GetObject("btnUpdate.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUpdate.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnUpdate.Location = New System.Drawing.Point(81, 147)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(145, 75)
        Me.btnUpdate.TabIndex = 18
        Me.btnUpdate.Text = "Update"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.gcCapital)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(316, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(744, 632)
        Me.PanelControl1.TabIndex = 1
        '
        'gcCapital
        '
        Me.gcCapital.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcCapital.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gcCapital.Location = New System.Drawing.Point(2, 2)
        Me.gcCapital.MainView = Me.gvCapital
        Me.gcCapital.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gcCapital.Name = "gcCapital"
        Me.gcCapital.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemCheckEdit2})
        Me.gcCapital.Size = New System.Drawing.Size(740, 628)
        Me.gcCapital.TabIndex = 45
        Me.gcCapital.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCapital})
        '
        'gvCapital
        '
        Me.gvCapital.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvSelect, Me.gvqFundCode, Me.gvFundName, Me.gvType, Me.gvNotificationDate, Me.gvSoldOff, Me.gvqTempTrnID, Me.gvqBatchID, Me.gvPureGrossAmount, Me.gvExpMngFee, Me.gvExpPerformanceFee, Me.gvGrossAmount, Me.gvExpBankCharges, Me.gvAmount, Me.gvExpBankChargesMYR, Me.gvNetAmountMYR, Me.gvPaymentMode, Me.gvChequeNo, Me.gvChequeDate, Me.gvRemark, Me.gvReportDateOne})
        Me.gvCapital.DetailHeight = 284
        Me.gvCapital.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.gvCapital.GridControl = Me.gcCapital
        Me.gvCapital.Name = "gvCapital"
        Me.gvCapital.OptionsView.ShowFooter = True
        Me.gvCapital.OptionsView.ShowGroupPanel = False
        '
        'gvSelect
        '
        Me.gvSelect.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvSelect.AppearanceHeader.Options.UseFont = True
        Me.gvSelect.AppearanceHeader.Options.UseTextOptions = True
        Me.gvSelect.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvSelect.Caption = "Select"
        Me.gvSelect.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.gvSelect.FieldName = "Select"
        Me.gvSelect.Name = "gvSelect"
        Me.gvSelect.Visible = True
        Me.gvSelect.VisibleIndex = 0
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'gvqFundCode
        '
        Me.gvqFundCode.AppearanceCell.Options.UseTextOptions = True
        Me.gvqFundCode.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.gvqFundCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvqFundCode.AppearanceHeader.Options.UseFont = True
        Me.gvqFundCode.AppearanceHeader.Options.UseTextOptions = True
        Me.gvqFundCode.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvqFundCode.Caption = "FundCode"
        Me.gvqFundCode.FieldName = "qFundCode"
        Me.gvqFundCode.MinWidth = 21
        Me.gvqFundCode.Name = "gvqFundCode"
        Me.gvqFundCode.OptionsColumn.AllowEdit = False
        Me.gvqFundCode.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "qFundCode", "{0}")})
        Me.gvqFundCode.Visible = True
        Me.gvqFundCode.VisibleIndex = 1
        Me.gvqFundCode.Width = 81
        '
        'gvFundName
        '
        Me.gvFundName.AppearanceCell.Options.UseTextOptions = True
        Me.gvFundName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.gvFundName.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvFundName.AppearanceHeader.Options.UseFont = True
        Me.gvFundName.AppearanceHeader.Options.UseTextOptions = True
        Me.gvFundName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvFundName.Caption = "FundName"
        Me.gvFundName.FieldName = "FundName"
        Me.gvFundName.MinWidth = 21
        Me.gvFundName.Name = "gvFundName"
        Me.gvFundName.OptionsColumn.AllowEdit = False
        Me.gvFundName.Visible = True
        Me.gvFundName.VisibleIndex = 2
        Me.gvFundName.Width = 81
        '
        'gvType
        '
        Me.gvType.AppearanceCell.Options.UseTextOptions = True
        Me.gvType.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvType.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvType.AppearanceHeader.Options.UseFont = True
        Me.gvType.AppearanceHeader.Options.UseTextOptions = True
        Me.gvType.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvType.Caption = "Type"
        Me.gvType.FieldName = "Type"
        Me.gvType.MinWidth = 21
        Me.gvType.Name = "gvType"
        Me.gvType.OptionsColumn.AllowEdit = False
        Me.gvType.Visible = True
        Me.gvType.VisibleIndex = 3
        Me.gvType.Width = 81
        '
        'gvNotificationDate
        '
        Me.gvNotificationDate.AppearanceCell.Options.UseTextOptions = True
        Me.gvNotificationDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvNotificationDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvNotificationDate.AppearanceHeader.Options.UseFont = True
        Me.gvNotificationDate.AppearanceHeader.Options.UseTextOptions = True
        Me.gvNotificationDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvNotificationDate.Caption = "RequestDate"
        Me.gvNotificationDate.FieldName = "NotificationDate"
        Me.gvNotificationDate.MinWidth = 21
        Me.gvNotificationDate.Name = "gvNotificationDate"
        Me.gvNotificationDate.OptionsColumn.AllowEdit = False
        Me.gvNotificationDate.Visible = True
        Me.gvNotificationDate.VisibleIndex = 4
        Me.gvNotificationDate.Width = 81
        '
        'gvSoldOff
        '
        Me.gvSoldOff.AppearanceCell.Options.UseTextOptions = True
        Me.gvSoldOff.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvSoldOff.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvSoldOff.AppearanceHeader.Options.UseFont = True
        Me.gvSoldOff.AppearanceHeader.Options.UseTextOptions = True
        Me.gvSoldOff.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvSoldOff.Caption = "SoldOffDate"
        Me.gvSoldOff.FieldName = "ProcessDate"
        Me.gvSoldOff.Name = "gvSoldOff"
        Me.gvSoldOff.OptionsColumn.AllowEdit = False
        Me.gvSoldOff.Visible = True
        Me.gvSoldOff.VisibleIndex = 5
        '
        'gvqTempTrnID
        '
        Me.gvqTempTrnID.Caption = "gvqTempTrnID"
        Me.gvqTempTrnID.FieldName = "qTempTrnID"
        Me.gvqTempTrnID.Name = "gvqTempTrnID"
        '
        'gvqBatchID
        '
        Me.gvqBatchID.Caption = "gvqBatchID"
        Me.gvqBatchID.FieldName = "qBatchID"
        Me.gvqBatchID.Name = "gvqBatchID"
        '
        'gvPureGrossAmount
        '
        Me.gvPureGrossAmount.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvPureGrossAmount.AppearanceHeader.Options.UseFont = True
        Me.gvPureGrossAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.gvPureGrossAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvPureGrossAmount.Caption = "RequestAmt(USD)"
        Me.gvPureGrossAmount.DisplayFormat.FormatString = "N2"
        Me.gvPureGrossAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvPureGrossAmount.FieldName = "PureGrossAmount"
        Me.gvPureGrossAmount.Name = "gvPureGrossAmount"
        Me.gvPureGrossAmount.OptionsColumn.AllowEdit = False
        Me.gvPureGrossAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PureGrossAmount", "{0:N2}")})
        Me.gvPureGrossAmount.Visible = True
        Me.gvPureGrossAmount.VisibleIndex = 6
        '
        'gvExpMngFee
        '
        Me.gvExpMngFee.AppearanceCell.BackColor = System.Drawing.Color.White
        Me.gvExpMngFee.AppearanceCell.Options.UseBackColor = True
        Me.gvExpMngFee.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvExpMngFee.AppearanceHeader.Options.UseFont = True
        Me.gvExpMngFee.AppearanceHeader.Options.UseTextOptions = True
        Me.gvExpMngFee.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvExpMngFee.Caption = "ManagementFee"
        Me.gvExpMngFee.DisplayFormat.FormatString = "N2"
        Me.gvExpMngFee.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvExpMngFee.FieldName = "ExpMngFee"
        Me.gvExpMngFee.Name = "gvExpMngFee"
        Me.gvExpMngFee.OptionsColumn.AllowEdit = False
        Me.gvExpMngFee.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ExpMngFee", "{0:N2}")})
        Me.gvExpMngFee.Visible = True
        Me.gvExpMngFee.VisibleIndex = 7
        '
        'gvExpPerformanceFee
        '
        Me.gvExpPerformanceFee.AppearanceCell.BackColor = System.Drawing.Color.White
        Me.gvExpPerformanceFee.AppearanceCell.Options.UseBackColor = True
        Me.gvExpPerformanceFee.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvExpPerformanceFee.AppearanceHeader.Options.UseFont = True
        Me.gvExpPerformanceFee.AppearanceHeader.Options.UseTextOptions = True
        Me.gvExpPerformanceFee.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvExpPerformanceFee.Caption = "PerformanceFee"
        Me.gvExpPerformanceFee.DisplayFormat.FormatString = "N2"
        Me.gvExpPerformanceFee.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvExpPerformanceFee.FieldName = "ExpPerformanceFee"
        Me.gvExpPerformanceFee.Name = "gvExpPerformanceFee"
        Me.gvExpPerformanceFee.OptionsColumn.AllowEdit = False
        Me.gvExpPerformanceFee.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ExpPerformanceFee", "{0:N2}")})
        Me.gvExpPerformanceFee.Visible = True
        Me.gvExpPerformanceFee.VisibleIndex = 8
        '
        'gvGrossAmount
        '
        Me.gvGrossAmount.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvGrossAmount.AppearanceHeader.Options.UseFont = True
        Me.gvGrossAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.gvGrossAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvGrossAmount.Caption = "AmtAfterFees(USD)"
        Me.gvGrossAmount.DisplayFormat.FormatString = "N2"
        Me.gvGrossAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvGrossAmount.FieldName = "GrossAmount"
        Me.gvGrossAmount.Name = "gvGrossAmount"
        Me.gvGrossAmount.OptionsColumn.AllowEdit = False
        Me.gvGrossAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GrossAmount", "{0:N2}")})
        Me.gvGrossAmount.Visible = True
        Me.gvGrossAmount.VisibleIndex = 9
        '
        'gvExpBankCharges
        '
        Me.gvExpBankCharges.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gvExpBankCharges.AppearanceCell.Options.UseBackColor = True
        Me.gvExpBankCharges.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvExpBankCharges.AppearanceHeader.Options.UseFont = True
        Me.gvExpBankCharges.AppearanceHeader.Options.UseTextOptions = True
        Me.gvExpBankCharges.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvExpBankCharges.Caption = "BankCharges(USD)"
        Me.gvExpBankCharges.DisplayFormat.FormatString = "N2"
        Me.gvExpBankCharges.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvExpBankCharges.FieldName = "ExpBankCharges"
        Me.gvExpBankCharges.Name = "gvExpBankCharges"
        Me.gvExpBankCharges.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ExpBankCharges", "{0:N2}")})
        Me.gvExpBankCharges.Visible = True
        Me.gvExpBankCharges.VisibleIndex = 10
        '
        'gvAmount
        '
        Me.gvAmount.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvAmount.AppearanceHeader.Options.UseFont = True
        Me.gvAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.gvAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvAmount.Caption = "NetAmount(USD)"
        Me.gvAmount.DisplayFormat.FormatString = "N2"
        Me.gvAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvAmount.FieldName = "Amount"
        Me.gvAmount.MinWidth = 21
        Me.gvAmount.Name = "gvAmount"
        Me.gvAmount.OptionsColumn.AllowEdit = False
        Me.gvAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", "{0:N2}")})
        Me.gvAmount.Visible = True
        Me.gvAmount.VisibleIndex = 11
        Me.gvAmount.Width = 81
        '
        'gvExpBankChargesMYR
        '
        Me.gvExpBankChargesMYR.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gvExpBankChargesMYR.AppearanceCell.Options.UseBackColor = True
        Me.gvExpBankChargesMYR.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvExpBankChargesMYR.AppearanceHeader.Options.UseFont = True
        Me.gvExpBankChargesMYR.AppearanceHeader.Options.UseTextOptions = True
        Me.gvExpBankChargesMYR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvExpBankChargesMYR.Caption = "BankCharges(MYR)"
        Me.gvExpBankChargesMYR.DisplayFormat.FormatString = "N2"
        Me.gvExpBankChargesMYR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvExpBankChargesMYR.FieldName = "ExpBankChargesMYR"
        Me.gvExpBankChargesMYR.Name = "gvExpBankChargesMYR"
        Me.gvExpBankChargesMYR.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ExpBankChargesMYR", "{0:N2}")})
        Me.gvExpBankChargesMYR.Visible = True
        Me.gvExpBankChargesMYR.VisibleIndex = 12
        '
        'gvNetAmountMYR
        '
        Me.gvNetAmountMYR.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gvNetAmountMYR.AppearanceCell.Options.UseBackColor = True
        Me.gvNetAmountMYR.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvNetAmountMYR.AppearanceHeader.Options.UseFont = True
        Me.gvNetAmountMYR.AppearanceHeader.Options.UseTextOptions = True
        Me.gvNetAmountMYR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvNetAmountMYR.Caption = "NetAmount(MYR)"
        Me.gvNetAmountMYR.DisplayFormat.FormatString = "N2"
        Me.gvNetAmountMYR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvNetAmountMYR.FieldName = "NetAmountMYR"
        Me.gvNetAmountMYR.Name = "gvNetAmountMYR"
        Me.gvNetAmountMYR.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "NetAmountMYR", "{0:N2}")})
        Me.gvNetAmountMYR.Visible = True
        Me.gvNetAmountMYR.VisibleIndex = 13
        '
        'gvPaymentMode
        '
        Me.gvPaymentMode.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gvPaymentMode.AppearanceCell.Options.UseBackColor = True
        Me.gvPaymentMode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.gvPaymentMode.AppearanceHeader.Options.UseFont = True
        Me.gvPaymentMode.AppearanceHeader.Options.UseTextOptions = True
        Me.gvPaymentMode.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvPaymentMode.Caption = "PaymentMode"
        Me.gvPaymentMode.FieldName = "PaymentMode"
        Me.gvPaymentMode.MinWidth = 21
        Me.gvPaymentMode.Name = "gvPaymentMode"
        Me.gvPaymentMode.Visible = True
        Me.gvPaymentMode.VisibleIndex = 16
        Me.gvPaymentMode.Width = 81
        '
        'gvChequeNo
        '
        Me.gvChequeNo.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gvChequeNo.AppearanceCell.Options.UseBackColor = True
        Me.gvChequeNo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.gvChequeNo.AppearanceHeader.Options.UseFont = True
        Me.gvChequeNo.AppearanceHeader.Options.UseTextOptions = True
        Me.gvChequeNo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvChequeNo.Caption = "Payment No"
        Me.gvChequeNo.FieldName = "ChequeNo"
        Me.gvChequeNo.Name = "gvChequeNo"
        Me.gvChequeNo.Visible = True
        Me.gvChequeNo.VisibleIndex = 14
        '
        'gvChequeDate
        '
        Me.gvChequeDate.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gvChequeDate.AppearanceCell.Options.UseBackColor = True
        Me.gvChequeDate.AppearanceCell.Options.UseTextOptions = True
        Me.gvChequeDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvChequeDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvChequeDate.AppearanceHeader.Options.UseFont = True
        Me.gvChequeDate.AppearanceHeader.Options.UseTextOptions = True
        Me.gvChequeDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvChequeDate.Caption = "PaymentDate"
        Me.gvChequeDate.FieldName = "ChequeDate"
        Me.gvChequeDate.Name = "gvChequeDate"
        Me.gvChequeDate.Visible = True
        Me.gvChequeDate.VisibleIndex = 15
        '
        'gvRemark
        '
        Me.gvRemark.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gvRemark.AppearanceCell.Options.UseBackColor = True
        Me.gvRemark.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvRemark.AppearanceHeader.Options.UseFont = True
        Me.gvRemark.AppearanceHeader.Options.UseTextOptions = True
        Me.gvRemark.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvRemark.Caption = "Remark"
        Me.gvRemark.FieldName = "Remark"
        Me.gvRemark.Name = "gvRemark"
        Me.gvRemark.Visible = True
        Me.gvRemark.VisibleIndex = 17
        '
        'gvReportDateOne
        '
        Me.gvReportDateOne.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gvReportDateOne.AppearanceCell.Options.UseBackColor = True
        Me.gvReportDateOne.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvReportDateOne.AppearanceHeader.Options.UseFont = True
        Me.gvReportDateOne.AppearanceHeader.Options.UseTextOptions = True
        Me.gvReportDateOne.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvReportDateOne.Caption = "Payment Clearance Date"
        Me.gvReportDateOne.FieldName = "ReportDateOne"
        Me.gvReportDateOne.Name = "gvReportDateOne"
        Me.gvReportDateOne.Visible = True
        Me.gvReportDateOne.VisibleIndex = 18
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'FormCYDATRAWithdrawalProcess
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1060, 632)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.DockPanel1)
        Me.MinimizeBox = False
        Me.Name = "FormCYDATRAWithdrawalProcess"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "CYDATRA Withdrawal Process Form"
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraScrollableControl1.ResumeLayout(False)
        Me.XtraScrollableControl1.PerformLayout()
        CType(Me.ceSelectAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        CType(Me.ceClientRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCounterRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMYRCharges.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceBankRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teFRXGain.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceUSDCharges.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        Me.XtraTabPage4.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.gcCapital, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCapital, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceBankRate As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceMYRCharges As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceUSDCharges As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceClientRate As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents gcCapital As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvCapital As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gvqFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvFundName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvNotificationDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvRemark As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvqTempTrnID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvqBatchID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvExpMngFee As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvExpPerformanceFee As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvExpBankCharges As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnUploadWithdrawal As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnGenFee As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gvExpBankChargesMYR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvNetAmountMYR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvChequeNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents teFRXGain As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraScrollableControl1 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents gvSoldOff As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvPureGrossAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvGrossAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvChequeDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceCounterRate As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnReport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gvSelect As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnApprove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ceSelectAll As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnReject As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gvReportDateOne As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gvPaymentMode As DevExpress.XtraGrid.Columns.GridColumn
End Class
