Partial Class UCRPIPAMWithdrawalProcess
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCRPIPAMWithdrawalProcess))
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.btnNotifApproval = New DevExpress.XtraEditors.SimpleButton()
        Me.lcExchgRate = New DevExpress.XtraEditors.LabelControl()
        Me.lcNAV = New DevExpress.XtraEditors.LabelControl()
        Me.lblRemark = New DevExpress.XtraEditors.LabelControl()
        Me.txtRemark = New DevExpress.XtraEditors.TextEdit()
        Me.btnNotification = New DevExpress.XtraEditors.SimpleButton()
        Me.lblType = New DevExpress.XtraEditors.LabelControl()
        Me.txtTrAmountSign = New DevExpress.XtraEditors.TextEdit()
        Me.lblFundName = New DevExpress.XtraEditors.LabelControl()
        Me.rgType = New DevExpress.XtraEditors.RadioGroup()
        Me.dtpNotificationDate = New DevExpress.XtraEditors.DateEdit()
        Me.LblAmount = New DevExpress.XtraEditors.LabelControl()
        Me.cmbFundCode = New FendarenControls.FendarenLookUpEdit()
        Me.btnToGrid = New DevExpress.XtraEditors.SimpleButton()
        Me.txtFundName = New DevExpress.XtraEditors.TextEdit()
        Me.LblFundCode = New DevExpress.XtraEditors.LabelControl()
        Me.LblNotificationDate = New DevExpress.XtraEditors.LabelControl()
        Me.txtAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.btnBatchUpload = New DevExpress.XtraEditors.SimpleButton()
        Me.btnGenFile = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.btnLoadAllS = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbBatch = New FendarenControls.FendarenLookUpEdit()
        Me.lblBatch = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraScrollableControl2 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.btnChecker = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbEnquiryBatch = New FendarenControls.FendarenLookUpEdit()
        Me.btnFRXMYR = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.XtraScrollableControl3 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.btnEditUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbPrintBatch = New FendarenControls.FendarenLookUpEdit()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.gcCapital = New DevExpress.XtraGrid.GridControl()
        Me.gvCapital = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvSelect = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.gvqFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvFundName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvNotificationDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvRemark = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvqTempTrnID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvqBatchID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvExpMngFee = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvExpPerformanceFee = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvExpBankCharges = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvProcessDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvReportDateOne = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvReportDateTwo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvChequeNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvChequeDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.ceSelectAll = New DevExpress.XtraEditors.CheckEdit()
        Me.btnRemove = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        Me.XtraScrollableControl1.SuspendLayout()
        CType(Me.txtRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrAmountSign.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpNotificationDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpNotificationDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFundName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.XtraTabPage5.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.cmbBatch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraScrollableControl2.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.cmbEnquiryBatch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        Me.XtraScrollableControl3.SuspendLayout()
        CType(Me.cmbPrintBatch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.gcCapital, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCapital, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.ceSelectAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.DockPanel1.ID = New System.Guid("261855f3-4788-4ada-9d1c-24b1896d8338")
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(477, 200)
        Me.DockPanel1.Size = New System.Drawing.Size(477, 717)
        Me.DockPanel1.Text = "CYDATRA Withdrawal Process"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.XtraTabControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(3, 46)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(470, 668)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(470, 668)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage5, Me.XtraTabPage3, Me.XtraTabPage2, Me.XtraTabPage4})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage1.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage1.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage1.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage1.Controls.Add(Me.PanelControl4)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(468, 645)
        Me.XtraTabPage1.TabPageWidth = 120
        Me.XtraTabPage1.Text = "Withdrawal Request"
        '
        'PanelControl4
        '
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.XtraScrollableControl1)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl4.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(468, 545)
        Me.PanelControl4.TabIndex = 45
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Controls.Add(Me.btnNotifApproval)
        Me.XtraScrollableControl1.Controls.Add(Me.lcExchgRate)
        Me.XtraScrollableControl1.Controls.Add(Me.lcNAV)
        Me.XtraScrollableControl1.Controls.Add(Me.lblRemark)
        Me.XtraScrollableControl1.Controls.Add(Me.txtRemark)
        Me.XtraScrollableControl1.Controls.Add(Me.btnNotification)
        Me.XtraScrollableControl1.Controls.Add(Me.lblType)
        Me.XtraScrollableControl1.Controls.Add(Me.txtTrAmountSign)
        Me.XtraScrollableControl1.Controls.Add(Me.lblFundName)
        Me.XtraScrollableControl1.Controls.Add(Me.rgType)
        Me.XtraScrollableControl1.Controls.Add(Me.dtpNotificationDate)
        Me.XtraScrollableControl1.Controls.Add(Me.LblAmount)
        Me.XtraScrollableControl1.Controls.Add(Me.cmbFundCode)
        Me.XtraScrollableControl1.Controls.Add(Me.btnToGrid)
        Me.XtraScrollableControl1.Controls.Add(Me.txtFundName)
        Me.XtraScrollableControl1.Controls.Add(Me.LblFundCode)
        Me.XtraScrollableControl1.Controls.Add(Me.LblNotificationDate)
        Me.XtraScrollableControl1.Controls.Add(Me.txtAmount)
        Me.XtraScrollableControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(468, 545)
        Me.XtraScrollableControl1.TabIndex = 64
        '
        'btnNotifApproval
        '
        Me.btnNotifApproval.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnNotifApproval.ImageOptions.Image = CType(resources.GetObject("btnNotifApproval.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNotifApproval.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnNotifApproval.Location = New System.Drawing.Point(114, 12)
        Me.btnNotifApproval.Name = "btnNotifApproval"
        Me.btnNotifApproval.Size = New System.Drawing.Size(163, 42)
        Me.btnNotifApproval.TabIndex = 69
        Me.btnNotifApproval.Text = "btnNotifApproval"
        '
        'lcExchgRate
        '
        Me.lcExchgRate.Appearance.ForeColor = System.Drawing.Color.DarkCyan
        Me.lcExchgRate.Appearance.Options.UseForeColor = True
        Me.lcExchgRate.Location = New System.Drawing.Point(189, 269)
        Me.lcExchgRate.Name = "lcExchgRate"
        Me.lcExchgRate.Size = New System.Drawing.Size(59, 13)
        Me.lcExchgRate.TabIndex = 68
        Me.lcExchgRate.Text = "lcExchgRate"
        '
        'lcNAV
        '
        Me.lcNAV.Appearance.ForeColor = System.Drawing.Color.LimeGreen
        Me.lcNAV.Appearance.Options.UseForeColor = True
        Me.lcNAV.Location = New System.Drawing.Point(189, 256)
        Me.lcNAV.Name = "lcNAV"
        Me.lcNAV.Size = New System.Drawing.Size(27, 13)
        Me.lcNAV.TabIndex = 67
        Me.lcNAV.Text = "lcNAV"
        '
        'lblRemark
        '
        Me.lblRemark.Location = New System.Drawing.Point(13, 291)
        Me.lblRemark.Name = "lblRemark"
        Me.lblRemark.Size = New System.Drawing.Size(46, 13)
        Me.lblRemark.TabIndex = 66
        Me.lblRemark.Text = "lblRemark"
        '
        'txtRemark
        '
        Me.txtRemark.Location = New System.Drawing.Point(149, 288)
        Me.txtRemark.Name = "txtRemark"
        Me.txtRemark.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtRemark.Properties.Appearance.Options.UseBackColor = True
        Me.txtRemark.Size = New System.Drawing.Size(243, 20)
        Me.txtRemark.TabIndex = 9
        '
        'btnNotification
        '
        Me.btnNotification.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnNotification.ImageOptions.Image = CType(resources.GetObject("btnNotification.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNotification.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnNotification.Location = New System.Drawing.Point(114, 61)
        Me.btnNotification.Name = "btnNotification"
        Me.btnNotification.Size = New System.Drawing.Size(163, 42)
        Me.btnNotification.TabIndex = 64
        Me.btnNotification.Text = "btnNotification"
        '
        'lblType
        '
        Me.lblType.Location = New System.Drawing.Point(12, 206)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(34, 13)
        Me.lblType.TabIndex = 63
        Me.lblType.Text = "lblType"
        '
        'txtTrAmountSign
        '
        Me.txtTrAmountSign.EditValue = " USD"
        Me.txtTrAmountSign.Location = New System.Drawing.Point(149, 234)
        Me.txtTrAmountSign.Name = "txtTrAmountSign"
        Me.txtTrAmountSign.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtTrAmountSign.Properties.Appearance.Options.UseBackColor = True
        Me.txtTrAmountSign.Properties.ReadOnly = True
        Me.txtTrAmountSign.Size = New System.Drawing.Size(34, 20)
        Me.txtTrAmountSign.TabIndex = 43
        '
        'lblFundName
        '
        Me.lblFundName.Location = New System.Drawing.Point(11, 139)
        Me.lblFundName.Name = "lblFundName"
        Me.lblFundName.Size = New System.Drawing.Size(61, 13)
        Me.lblFundName.TabIndex = 60
        Me.lblFundName.Text = "lblFundName"
        '
        'rgType
        '
        Me.rgType.EditValue = True
        Me.rgType.Location = New System.Drawing.Point(148, 197)
        Me.rgType.Name = "rgType"
        Me.rgType.Properties.AccessibleName = ""
        Me.rgType.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgType.Properties.Appearance.Options.UseBackColor = True
        Me.rgType.Properties.Columns = 2
        Me.rgType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("FULL", "Full"), New DevExpress.XtraEditors.Controls.RadioGroupItem("PARTIAL", "Partial")})
        Me.rgType.Size = New System.Drawing.Size(221, 31)
        Me.rgType.TabIndex = 7
        Me.rgType.ToolTipTitle = "Type"
        '
        'dtpNotificationDate
        '
        Me.dtpNotificationDate.EditValue = Nothing
        Me.dtpNotificationDate.Location = New System.Drawing.Point(148, 162)
        Me.dtpNotificationDate.Name = "dtpNotificationDate"
        Me.dtpNotificationDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpNotificationDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpNotificationDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpNotificationDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpNotificationDate.Size = New System.Drawing.Size(127, 20)
        Me.dtpNotificationDate.TabIndex = 6
        '
        'LblAmount
        '
        Me.LblAmount.Location = New System.Drawing.Point(12, 237)
        Me.LblAmount.Name = "LblAmount"
        Me.LblAmount.Size = New System.Drawing.Size(50, 13)
        Me.LblAmount.TabIndex = 42
        Me.LblAmount.Text = "LblAmount"
        '
        'cmbFundCode
        '
        Me.cmbFundCode.Location = New System.Drawing.Point(148, 110)
        Me.cmbFundCode.Name = "cmbFundCode"
        Me.cmbFundCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFundCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFundCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbFundCode.Properties.DropDownRows = 8
        Me.cmbFundCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFundCode.Properties.HotTrackItems = False
        Me.cmbFundCode.Properties.NullText = ""
        Me.cmbFundCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbFundCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbFundCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFundCode.Size = New System.Drawing.Size(244, 20)
        Me.cmbFundCode.TabIndex = 5
        '
        'btnToGrid
        '
        Me.btnToGrid.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnToGrid.ImageOptions.Image = CType(resources.GetObject("btnToGrid.ImageOptions.Image"), System.Drawing.Image)
        Me.btnToGrid.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnToGrid.Location = New System.Drawing.Point(112, 343)
        Me.btnToGrid.Name = "btnToGrid"
        Me.btnToGrid.Size = New System.Drawing.Size(163, 75)
        Me.btnToGrid.TabIndex = 10
        Me.btnToGrid.Text = "btnToGrid"
        '
        'txtFundName
        '
        Me.txtFundName.Enabled = False
        Me.txtFundName.Location = New System.Drawing.Point(148, 136)
        Me.txtFundName.Name = "txtFundName"
        Me.txtFundName.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtFundName.Properties.Appearance.Options.UseBackColor = True
        Me.txtFundName.Size = New System.Drawing.Size(243, 20)
        Me.txtFundName.TabIndex = 59
        '
        'LblFundCode
        '
        Me.LblFundCode.Location = New System.Drawing.Point(11, 113)
        Me.LblFundCode.Name = "LblFundCode"
        Me.LblFundCode.Size = New System.Drawing.Size(62, 13)
        Me.LblFundCode.TabIndex = 35
        Me.LblFundCode.Text = "LblFundCode"
        '
        'LblNotificationDate
        '
        Me.LblNotificationDate.Location = New System.Drawing.Point(11, 165)
        Me.LblNotificationDate.Name = "LblNotificationDate"
        Me.LblNotificationDate.Size = New System.Drawing.Size(90, 13)
        Me.LblNotificationDate.TabIndex = 2
        Me.LblNotificationDate.Text = "LblNotificationDate"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(189, 234)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtAmount.Properties.Appearance.Options.UseBackColor = True
        Me.txtAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtAmount.Properties.DisplayFormat.FormatString = "N2"
        Me.txtAmount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtAmount.Properties.EditFormat.FormatString = "N2"
        Me.txtAmount.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtAmount.Size = New System.Drawing.Size(127, 20)
        Me.txtAmount.TabIndex = 8
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.GroupControl1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 545)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(468, 100)
        Me.PanelControl3.TabIndex = 45
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.btnBatchUpload)
        Me.GroupControl1.Controls.Add(Me.btnGenFile)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(468, 100)
        Me.GroupControl1.TabIndex = 65
        Me.GroupControl1.Text = "Batch Upload"
        '
        'btnBatchUpload
        '
        Me.btnBatchUpload.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnBatchUpload.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBatchUpload.ImageOptions.Image = CType(resources.GetObject("btnBatchUpload.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBatchUpload.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnBatchUpload.Location = New System.Drawing.Point(196, 23)
        Me.btnBatchUpload.Name = "btnBatchUpload"
        Me.btnBatchUpload.Size = New System.Drawing.Size(270, 75)
        Me.btnBatchUpload.TabIndex = 12
        Me.btnBatchUpload.Text = "btnBatchUpload"
        '
        'btnGenFile
        '
        Me.btnGenFile.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnGenFile.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnGenFile.ImageOptions.Image = CType(resources.GetObject("btnGenFile.ImageOptions.Image"), System.Drawing.Image)
        Me.btnGenFile.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnGenFile.Location = New System.Drawing.Point(2, 23)
        Me.btnGenFile.Name = "btnGenFile"
        Me.btnGenFile.Size = New System.Drawing.Size(194, 75)
        Me.btnGenFile.TabIndex = 11
        Me.btnGenFile.Text = "btnGenFile"
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.5!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage5.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage5.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage5.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage5.Controls.Add(Me.LabelControl16)
        Me.XtraTabPage5.Controls.Add(Me.LabelControl15)
        Me.XtraTabPage5.Controls.Add(Me.LabelControl14)
        Me.XtraTabPage5.Controls.Add(Me.LabelControl13)
        Me.XtraTabPage5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(468, 645)
        Me.XtraTabPage5.Text = "Request Approval"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(32, 67)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(215, 13)
        Me.LabelControl14.TabIndex = 22
        Me.LabelControl14.Text = "Grid view showed all the withdrawal request."
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(32, 86)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(302, 13)
        Me.LabelControl13.TabIndex = 21
        Me.LabelControl13.Text = "Please select the request before click Approve / Reject button."
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage3.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage3.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage3.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage3.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(468, 645)
        Me.XtraTabPage3.TabPageWidth = 120
        Me.XtraTabPage3.Text = "Batch Confirmation"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.LabelControl8)
        Me.GroupControl3.Controls.Add(Me.LabelControl7)
        Me.GroupControl3.Controls.Add(Me.btnLoadAllS)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 202)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(468, 443)
        Me.GroupControl3.TabIndex = 72
        Me.GroupControl3.Text = "Create New Batch"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(142, 58)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(126, 13)
        Me.LabelControl8.TabIndex = 79
        Me.LabelControl8.Text = "Exclude batched Request."
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(128, 39)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(159, 13)
        Me.LabelControl7.TabIndex = 78
        Me.LabelControl7.Text = "Click to load all Sold Off Request."
        '
        'btnLoadAllS
        '
        Me.btnLoadAllS.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnLoadAllS.ImageOptions.Image = CType(resources.GetObject("btnLoadAllS.ImageOptions.Image"), System.Drawing.Image)
        Me.btnLoadAllS.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnLoadAllS.Location = New System.Drawing.Point(136, 94)
        Me.btnLoadAllS.Name = "btnLoadAllS"
        Me.btnLoadAllS.Size = New System.Drawing.Size(132, 75)
        Me.btnLoadAllS.TabIndex = 70
        Me.btnLoadAllS.Text = "Load All Sold Off"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.cmbBatch)
        Me.GroupControl2.Controls.Add(Me.lblBatch)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(468, 202)
        Me.GroupControl2.TabIndex = 71
        Me.GroupControl2.Text = "Enquiry or Edit Batch"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(136, 61)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(123, 13)
        Me.LabelControl4.TabIndex = 77
        Me.LabelControl4.Text = "Exclude processed batch."
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(105, 42)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(182, 13)
        Me.LabelControl2.TabIndex = 76
        Me.LabelControl2.Text = "Choose existing batch to view or edit."
        '
        'cmbBatch
        '
        Me.cmbBatch.Location = New System.Drawing.Point(173, 99)
        Me.cmbBatch.Name = "cmbBatch"
        Me.cmbBatch.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBatch.Properties.Appearance.Options.UseBackColor = True
        Me.cmbBatch.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbBatch.Properties.DropDownRows = 8
        Me.cmbBatch.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbBatch.Properties.HotTrackItems = False
        Me.cmbBatch.Properties.NullText = ""
        Me.cmbBatch.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbBatch.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbBatch.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbBatch.Size = New System.Drawing.Size(127, 20)
        Me.cmbBatch.TabIndex = 67
        '
        'lblBatch
        '
        Me.lblBatch.Location = New System.Drawing.Point(84, 102)
        Me.lblBatch.Name = "lblBatch"
        Me.lblBatch.Size = New System.Drawing.Size(37, 13)
        Me.lblBatch.TabIndex = 68
        Me.lblBatch.Text = "lblBatch"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage2.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage2.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage2.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage2.Controls.Add(Me.XtraScrollableControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(468, 645)
        Me.XtraTabPage2.TabPageWidth = 120
        Me.XtraTabPage2.Text = "Withdrawal Process"
        '
        'XtraScrollableControl2
        '
        Me.XtraScrollableControl2.Controls.Add(Me.GroupControl4)
        Me.XtraScrollableControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl2.Location = New System.Drawing.Point(0, 0)
        Me.XtraScrollableControl2.Name = "XtraScrollableControl2"
        Me.XtraScrollableControl2.Size = New System.Drawing.Size(468, 645)
        Me.XtraScrollableControl2.TabIndex = 70
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.LabelControl11)
        Me.GroupControl4.Controls.Add(Me.btnChecker)
        Me.GroupControl4.Controls.Add(Me.LabelControl5)
        Me.GroupControl4.Controls.Add(Me.LabelControl3)
        Me.GroupControl4.Controls.Add(Me.LabelControl6)
        Me.GroupControl4.Controls.Add(Me.cmbEnquiryBatch)
        Me.GroupControl4.Controls.Add(Me.btnFRXMYR)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(468, 645)
        Me.GroupControl4.TabIndex = 77
        Me.GroupControl4.Text = "Withdrawal Process"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(77, 296)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(282, 13)
        Me.LabelControl11.TabIndex = 78
        Me.LabelControl11.Text = "Click to open form to Approve/Reject Withdrawal Request."
        '
        'btnChecker
        '
        Me.btnChecker.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnChecker.ImageOptions.Image = CType(resources.GetObject("btnChecker.ImageOptions.Image"), System.Drawing.Image)
        Me.btnChecker.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnChecker.Location = New System.Drawing.Point(109, 326)
        Me.btnChecker.Name = "btnChecker"
        Me.btnChecker.Size = New System.Drawing.Size(204, 75)
        Me.btnChecker.TabIndex = 77
        Me.btnChecker.Text = "Approval / Rejection Form"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(109, 44)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(200, 13)
        Me.LabelControl5.TabIndex = 75
        Me.LabelControl5.Text = "Click to open form to process Withdrawal."
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(100, 103)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl3.TabIndex = 22
        Me.LabelControl3.Text = "Batch ID:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(48, 63)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(311, 13)
        Me.LabelControl6.TabIndex = 76
        Me.LabelControl6.Text = "Please choose a Batch ID before open Withdrawal Process Form."
        '
        'cmbEnquiryBatch
        '
        Me.cmbEnquiryBatch.Location = New System.Drawing.Point(184, 100)
        Me.cmbEnquiryBatch.Name = "cmbEnquiryBatch"
        Me.cmbEnquiryBatch.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbEnquiryBatch.Properties.Appearance.Options.UseBackColor = True
        Me.cmbEnquiryBatch.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbEnquiryBatch.Properties.DropDownRows = 8
        Me.cmbEnquiryBatch.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbEnquiryBatch.Properties.HotTrackItems = False
        Me.cmbEnquiryBatch.Properties.NullText = ""
        Me.cmbEnquiryBatch.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbEnquiryBatch.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbEnquiryBatch.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbEnquiryBatch.Size = New System.Drawing.Size(127, 20)
        Me.cmbEnquiryBatch.TabIndex = 68
        '
        'btnFRXMYR
        '
        Me.btnFRXMYR.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnFRXMYR.ImageOptions.Image = CType(resources.GetObject("btnFRXMYR.ImageOptions.Image"), System.Drawing.Image)
        Me.btnFRXMYR.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnFRXMYR.Location = New System.Drawing.Point(107, 154)
        Me.btnFRXMYR.Name = "btnFRXMYR"
        Me.btnFRXMYR.Size = New System.Drawing.Size(204, 75)
        Me.btnFRXMYR.TabIndex = 73
        Me.btnFRXMYR.Text = "btnFRXMYR"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage4.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage4.Controls.Add(Me.GroupControl5)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(468, 645)
        Me.XtraTabPage4.Text = "Print Or Edit Completed Batch"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.XtraScrollableControl3)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl5.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(468, 645)
        Me.GroupControl5.TabIndex = 78
        Me.GroupControl5.Text = "Edit or Print Completed Batch"
        '
        'XtraScrollableControl3
        '
        Me.XtraScrollableControl3.Controls.Add(Me.LabelControl12)
        Me.XtraScrollableControl3.Controls.Add(Me.btnEditUpdate)
        Me.XtraScrollableControl3.Controls.Add(Me.LabelControl10)
        Me.XtraScrollableControl3.Controls.Add(Me.LabelControl9)
        Me.XtraScrollableControl3.Controls.Add(Me.cmbPrintBatch)
        Me.XtraScrollableControl3.Controls.Add(Me.btnPrint)
        Me.XtraScrollableControl3.Controls.Add(Me.LabelControl1)
        Me.XtraScrollableControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl3.Location = New System.Drawing.Point(2, 23)
        Me.XtraScrollableControl3.Name = "XtraScrollableControl3"
        Me.XtraScrollableControl3.Size = New System.Drawing.Size(464, 620)
        Me.XtraScrollableControl3.TabIndex = 79
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(82, 221)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(245, 13)
        Me.LabelControl12.TabIndex = 81
        Me.LabelControl12.Text = "Click to open form to Edit/Update completed batch."
        '
        'btnEditUpdate
        '
        Me.btnEditUpdate.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnEditUpdate.ImageOptions.Image = CType(resources.GetObject("btnEditUpdate.ImageOptions.Image"), System.Drawing.Image)
        Me.btnEditUpdate.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnEditUpdate.Location = New System.Drawing.Point(105, 240)
        Me.btnEditUpdate.Name = "btnEditUpdate"
        Me.btnEditUpdate.Size = New System.Drawing.Size(204, 75)
        Me.btnEditUpdate.TabIndex = 80
        Me.btnEditUpdate.Text = "Edit/Update Completed Batch"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(46, 41)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(324, 13)
        Me.LabelControl10.TabIndex = 79
        Me.LabelControl10.Text = "amend the Payment Clearance Date, Cheque No and Cheque Date."
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(105, 22)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(224, 13)
        Me.LabelControl9.TabIndex = 77
        Me.LabelControl9.Text = "Please choose a Batch ID to print the report or"
        '
        'cmbPrintBatch
        '
        Me.cmbPrintBatch.Location = New System.Drawing.Point(184, 69)
        Me.cmbPrintBatch.Name = "cmbPrintBatch"
        Me.cmbPrintBatch.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbPrintBatch.Properties.Appearance.Options.UseBackColor = True
        Me.cmbPrintBatch.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbPrintBatch.Properties.DropDownRows = 8
        Me.cmbPrintBatch.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbPrintBatch.Properties.HotTrackItems = False
        Me.cmbPrintBatch.Properties.NullText = ""
        Me.cmbPrintBatch.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbPrintBatch.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbPrintBatch.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbPrintBatch.Size = New System.Drawing.Size(127, 20)
        Me.cmbPrintBatch.TabIndex = 78
        '
        'btnPrint
        '
        Me.btnPrint.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnPrint.ImageOptions.Image = CType(resources.GetObject("btnPrint.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrint.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnPrint.Location = New System.Drawing.Point(105, 115)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(204, 75)
        Me.btnPrint.TabIndex = 77
        Me.btnPrint.Text = "btnPrint"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(105, 72)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl1.TabIndex = 77
        Me.LabelControl1.Text = "Batch ID:"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.gcCapital)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(477, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(549, 717)
        Me.PanelControl1.TabIndex = 1
        '
        'gcCapital
        '
        Me.gcCapital.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcCapital.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gcCapital.Location = New System.Drawing.Point(2, 81)
        Me.gcCapital.MainView = Me.gvCapital
        Me.gcCapital.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gcCapital.Name = "gcCapital"
        Me.gcCapital.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.gcCapital.Size = New System.Drawing.Size(545, 634)
        Me.gcCapital.TabIndex = 44
        Me.gcCapital.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCapital})
        '
        'gvCapital
        '
        Me.gvCapital.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvSelect, Me.gvqFundCode, Me.gvFundName, Me.gvNotificationDate, Me.gvAmount, Me.gvType, Me.gvRemark, Me.gvStatus, Me.gvqTempTrnID, Me.gvqBatchID, Me.gvExpMngFee, Me.gvExpPerformanceFee, Me.gvExpBankCharges, Me.gvProcessDate, Me.gvReportDateOne, Me.gvReportDateTwo, Me.gvChequeNo, Me.gvChequeDate})
        Me.gvCapital.DetailHeight = 284
        Me.gvCapital.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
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
        Me.gvSelect.Caption = "gvSelect"
        Me.gvSelect.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.gvSelect.FieldName = "Select"
        Me.gvSelect.Name = "gvSelect"
        Me.gvSelect.Visible = True
        Me.gvSelect.VisibleIndex = 0
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'gvqFundCode
        '
        Me.gvqFundCode.AppearanceCell.Options.UseTextOptions = True
        Me.gvqFundCode.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.gvqFundCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvqFundCode.AppearanceHeader.Options.UseFont = True
        Me.gvqFundCode.AppearanceHeader.Options.UseTextOptions = True
        Me.gvqFundCode.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvqFundCode.Caption = "gvqFundCode"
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
        Me.gvFundName.Caption = "gvFundName"
        Me.gvFundName.FieldName = "FundName"
        Me.gvFundName.MinWidth = 21
        Me.gvFundName.Name = "gvFundName"
        Me.gvFundName.OptionsColumn.AllowEdit = False
        Me.gvFundName.Visible = True
        Me.gvFundName.VisibleIndex = 2
        Me.gvFundName.Width = 81
        '
        'gvNotificationDate
        '
        Me.gvNotificationDate.AppearanceCell.Options.UseTextOptions = True
        Me.gvNotificationDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvNotificationDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvNotificationDate.AppearanceHeader.Options.UseFont = True
        Me.gvNotificationDate.AppearanceHeader.Options.UseTextOptions = True
        Me.gvNotificationDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvNotificationDate.Caption = "gvNotificationDate"
        Me.gvNotificationDate.FieldName = "NotificationDate"
        Me.gvNotificationDate.MinWidth = 21
        Me.gvNotificationDate.Name = "gvNotificationDate"
        Me.gvNotificationDate.OptionsColumn.AllowEdit = False
        Me.gvNotificationDate.Visible = True
        Me.gvNotificationDate.VisibleIndex = 3
        Me.gvNotificationDate.Width = 81
        '
        'gvAmount
        '
        Me.gvAmount.AppearanceCell.Options.UseTextOptions = True
        Me.gvAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.gvAmount.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvAmount.AppearanceHeader.Options.UseFont = True
        Me.gvAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.gvAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvAmount.Caption = "gvAmount"
        Me.gvAmount.DisplayFormat.FormatString = "N2"
        Me.gvAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvAmount.FieldName = "Amount"
        Me.gvAmount.MinWidth = 21
        Me.gvAmount.Name = "gvAmount"
        Me.gvAmount.OptionsColumn.AllowEdit = False
        Me.gvAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", "SUM={0:0.##}")})
        Me.gvAmount.Visible = True
        Me.gvAmount.VisibleIndex = 4
        Me.gvAmount.Width = 81
        '
        'gvType
        '
        Me.gvType.AppearanceCell.Options.UseTextOptions = True
        Me.gvType.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvType.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvType.AppearanceHeader.Options.UseFont = True
        Me.gvType.AppearanceHeader.Options.UseTextOptions = True
        Me.gvType.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvType.Caption = "gvType"
        Me.gvType.FieldName = "Type"
        Me.gvType.MinWidth = 21
        Me.gvType.Name = "gvType"
        Me.gvType.OptionsColumn.AllowEdit = False
        Me.gvType.Visible = True
        Me.gvType.VisibleIndex = 5
        Me.gvType.Width = 81
        '
        'gvRemark
        '
        Me.gvRemark.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvRemark.AppearanceHeader.Options.UseFont = True
        Me.gvRemark.AppearanceHeader.Options.UseTextOptions = True
        Me.gvRemark.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvRemark.Caption = "gvRemark"
        Me.gvRemark.FieldName = "Remark"
        Me.gvRemark.Name = "gvRemark"
        Me.gvRemark.OptionsColumn.AllowEdit = False
        Me.gvRemark.Visible = True
        Me.gvRemark.VisibleIndex = 6
        '
        'gvStatus
        '
        Me.gvStatus.AppearanceCell.Options.UseTextOptions = True
        Me.gvStatus.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvStatus.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvStatus.AppearanceHeader.Options.UseFont = True
        Me.gvStatus.AppearanceHeader.Options.UseTextOptions = True
        Me.gvStatus.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvStatus.Caption = "gvStatus"
        Me.gvStatus.FieldName = "Status"
        Me.gvStatus.Name = "gvStatus"
        Me.gvStatus.OptionsColumn.AllowEdit = False
        Me.gvStatus.Visible = True
        Me.gvStatus.VisibleIndex = 7
        '
        'gvqTempTrnID
        '
        Me.gvqTempTrnID.Caption = "gvqTempTrnID"
        Me.gvqTempTrnID.FieldName = "qTempTrnID"
        Me.gvqTempTrnID.Name = "gvqTempTrnID"
        '
        'gvqBatchID
        '
        Me.gvqBatchID.AppearanceCell.Options.UseTextOptions = True
        Me.gvqBatchID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvqBatchID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvqBatchID.AppearanceHeader.Options.UseFont = True
        Me.gvqBatchID.AppearanceHeader.Options.UseTextOptions = True
        Me.gvqBatchID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvqBatchID.Caption = "gvqBatchID"
        Me.gvqBatchID.FieldName = "qBatchID"
        Me.gvqBatchID.Name = "gvqBatchID"
        Me.gvqBatchID.OptionsColumn.AllowEdit = False
        '
        'gvExpMngFee
        '
        Me.gvExpMngFee.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gvExpMngFee.AppearanceCell.Options.UseBackColor = True
        Me.gvExpMngFee.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvExpMngFee.AppearanceHeader.Options.UseFont = True
        Me.gvExpMngFee.AppearanceHeader.Options.UseTextOptions = True
        Me.gvExpMngFee.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvExpMngFee.Caption = "gvExpMngFee"
        Me.gvExpMngFee.FieldName = "ExpMngFee"
        Me.gvExpMngFee.Name = "gvExpMngFee"
        '
        'gvExpPerformanceFee
        '
        Me.gvExpPerformanceFee.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gvExpPerformanceFee.AppearanceCell.Options.UseBackColor = True
        Me.gvExpPerformanceFee.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvExpPerformanceFee.AppearanceHeader.Options.UseFont = True
        Me.gvExpPerformanceFee.AppearanceHeader.Options.UseTextOptions = True
        Me.gvExpPerformanceFee.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvExpPerformanceFee.Caption = "gvExpPerformanceFee"
        Me.gvExpPerformanceFee.FieldName = "ExpPerformanceFee"
        Me.gvExpPerformanceFee.Name = "gvExpPerformanceFee"
        '
        'gvExpBankCharges
        '
        Me.gvExpBankCharges.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gvExpBankCharges.AppearanceCell.Options.UseBackColor = True
        Me.gvExpBankCharges.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvExpBankCharges.AppearanceHeader.Options.UseFont = True
        Me.gvExpBankCharges.AppearanceHeader.Options.UseTextOptions = True
        Me.gvExpBankCharges.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvExpBankCharges.Caption = "gvExpBankCharges"
        Me.gvExpBankCharges.FieldName = "ExpBankCharges"
        Me.gvExpBankCharges.Name = "gvExpBankCharges"
        '
        'gvProcessDate
        '
        Me.gvProcessDate.AppearanceCell.Options.UseTextOptions = True
        Me.gvProcessDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvProcessDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvProcessDate.AppearanceHeader.Options.UseFont = True
        Me.gvProcessDate.AppearanceHeader.Options.UseTextOptions = True
        Me.gvProcessDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvProcessDate.Caption = "Sold Off Date"
        Me.gvProcessDate.FieldName = "ProcessDate"
        Me.gvProcessDate.Name = "gvProcessDate"
        Me.gvProcessDate.OptionsColumn.AllowEdit = False
        '
        'gvReportDateOne
        '
        Me.gvReportDateOne.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gvReportDateOne.AppearanceCell.Options.UseBackColor = True
        Me.gvReportDateOne.AppearanceCell.Options.UseTextOptions = True
        Me.gvReportDateOne.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvReportDateOne.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvReportDateOne.AppearanceHeader.Options.UseFont = True
        Me.gvReportDateOne.AppearanceHeader.Options.UseTextOptions = True
        Me.gvReportDateOne.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvReportDateOne.Caption = "gvReportDateOne"
        Me.gvReportDateOne.FieldName = "ReportDateOne"
        Me.gvReportDateOne.Name = "gvReportDateOne"
        '
        'gvReportDateTwo
        '
        Me.gvReportDateTwo.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gvReportDateTwo.AppearanceCell.Options.UseBackColor = True
        Me.gvReportDateTwo.AppearanceCell.Options.UseTextOptions = True
        Me.gvReportDateTwo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvReportDateTwo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvReportDateTwo.AppearanceHeader.Options.UseFont = True
        Me.gvReportDateTwo.AppearanceHeader.Options.UseTextOptions = True
        Me.gvReportDateTwo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvReportDateTwo.Caption = "gvReportDateTwo"
        Me.gvReportDateTwo.FieldName = "ReportDateTwo"
        Me.gvReportDateTwo.Name = "gvReportDateTwo"
        '
        'gvChequeNo
        '
        Me.gvChequeNo.AppearanceCell.BackColor = System.Drawing.Color.Transparent
        Me.gvChequeNo.AppearanceCell.Options.UseBackColor = True
        Me.gvChequeNo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvChequeNo.AppearanceHeader.Options.UseFont = True
        Me.gvChequeNo.AppearanceHeader.Options.UseTextOptions = True
        Me.gvChequeNo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvChequeNo.Caption = "Cheque No"
        Me.gvChequeNo.FieldName = "ChequeNo"
        Me.gvChequeNo.Name = "gvChequeNo"
        Me.gvChequeNo.OptionsColumn.AllowEdit = False
        '
        'gvChequeDate
        '
        Me.gvChequeDate.AppearanceCell.BackColor = System.Drawing.Color.Transparent
        Me.gvChequeDate.AppearanceCell.Options.UseBackColor = True
        Me.gvChequeDate.AppearanceCell.Options.UseTextOptions = True
        Me.gvChequeDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvChequeDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvChequeDate.AppearanceHeader.Options.UseFont = True
        Me.gvChequeDate.AppearanceHeader.Options.UseTextOptions = True
        Me.gvChequeDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvChequeDate.Caption = "Cheque Date"
        Me.gvChequeDate.FieldName = "ChequeDate"
        Me.gvChequeDate.Name = "gvChequeDate"
        Me.gvChequeDate.OptionsColumn.AllowEdit = False
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.PanelControl5)
        Me.PanelControl2.Controls.Add(Me.btnRemove)
        Me.PanelControl2.Controls.Add(Me.btnSave)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(545, 79)
        Me.PanelControl2.TabIndex = 13
        '
        'PanelControl5
        '
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl5.Controls.Add(Me.ceSelectAll)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl5.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(182, 79)
        Me.PanelControl5.TabIndex = 10
        '
        'ceSelectAll
        '
        Me.ceSelectAll.Location = New System.Drawing.Point(29, 56)
        Me.ceSelectAll.Name = "ceSelectAll"
        Me.ceSelectAll.Properties.Caption = "ceEditAll"
        Me.ceSelectAll.Size = New System.Drawing.Size(75, 18)
        Me.ceSelectAll.TabIndex = 0
        '
        'btnRemove
        '
        Me.btnRemove.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnRemove.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnRemove.ImageOptions.Image = CType(resources.GetObject("btnRemove.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRemove.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnRemove.Location = New System.Drawing.Point(255, 0)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(145, 79)
        Me.btnRemove.TabIndex = 9
        Me.btnRemove.Text = "btnRemove"
        '
        'btnSave
        '
        Me.btnSave.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSave.ImageOptions.Image = CType(resources.GetObject("btnSave.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSave.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnSave.Location = New System.Drawing.Point(400, 0)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(145, 79)
        Me.btnSave.TabIndex = 8
        Me.btnSave.Text = "btnSave"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.Location = New System.Drawing.Point(32, 155)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(318, 13)
        Me.LabelControl15.TabIndex = 23
        Me.LabelControl15.Text = "*** Please note that if Stock Sold Off Date falls on Month End day"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl16.Appearance.Options.UseForeColor = True
        Me.LabelControl16.Location = New System.Drawing.Point(52, 174)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(323, 13)
        Me.LabelControl16.TabIndex = 24
        Me.LabelControl16.Text = "System will auto move Stock Sold Off date to Month End T + 1 day."
        '
        'UCRPIPAMWithdrawalProcess
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.DockPanel1)
        Me.Name = "UCRPIPAMWithdrawalProcess"
        Me.Size = New System.Drawing.Size(1026, 717)
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.XtraScrollableControl1.ResumeLayout(False)
        Me.XtraScrollableControl1.PerformLayout()
        CType(Me.txtRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrAmountSign.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpNotificationDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpNotificationDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFundName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.XtraTabPage5.ResumeLayout(False)
        Me.XtraTabPage5.PerformLayout()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.cmbBatch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraScrollableControl2.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.cmbEnquiryBatch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.XtraScrollableControl3.ResumeLayout(False)
        Me.XtraScrollableControl3.PerformLayout()
        CType(Me.cmbPrintBatch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.gcCapital, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCapital, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.ceSelectAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
