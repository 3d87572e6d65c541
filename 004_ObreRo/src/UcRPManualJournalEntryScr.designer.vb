Partial Class UcRPManualJournalEntryScr
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UcRPManualJournalEntryScr))
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule6 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule7 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule8 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions4 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.pLeft = New DevExpress.XtraEditors.PanelControl()
        Me.grpLedger = New DevExpress.XtraEditors.GroupControl()
        Me.lblAssetAccCode = New DevExpress.XtraEditors.LabelControl()
        Me.cmbAssetAccCode = New FendarenControls.FendarenLookUpEdit()
        Me.btnAddLedger = New DevExpress.XtraEditors.SimpleButton()
        Me.lblAmount = New DevExpress.XtraEditors.LabelControl()
        Me.calAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.lblLedgerType = New DevExpress.XtraEditors.LabelControl()
        Me.CmbLedgerType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblLedgerDesc = New DevExpress.XtraEditors.LabelControl()
        Me.mmDescription = New DevExpress.XtraEditors.MemoEdit()
        Me.lblAccCode = New DevExpress.XtraEditors.LabelControl()
        Me.CmbAccountCode = New FendarenControls.FendarenLookUpEdit()
        Me.grpOptional = New DevExpress.XtraEditors.GroupControl()
        Me.lblReferenceID = New DevExpress.XtraEditors.LabelControl()
        Me.txtReferenceID = New DevExpress.XtraEditors.TextEdit()
        Me.grpFund = New DevExpress.XtraEditors.GroupControl()
        Me.lblAccDate = New DevExpress.XtraEditors.LabelControl()
        Me.dtpAccDate = New DevExpress.XtraEditors.DateEdit()
        Me.lblCurrency = New DevExpress.XtraEditors.LabelControl()
        Me.CmbCurrency = New FendarenControls.FendarenLookUpEdit()
        Me.CmbFundCode = New FendarenControls.FendarenLookUpEdit()
        Me.lblFundCode = New DevExpress.XtraEditors.LabelControl()
        Me.grpJournalMode = New DevExpress.XtraEditors.GroupControl()
        Me.btnBatchUpload = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSingleEntry = New DevExpress.XtraEditors.SimpleButton()
        Me.pRight = New DevExpress.XtraEditors.PanelControl()
        Me.grpLedgerEntrys = New DevExpress.XtraEditors.GroupControl()
        Me.gcLedger = New DevExpress.XtraGrid.GridControl()
        Me.GridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvColFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColGLCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAssetAccCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColDebit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColCredit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvcolSelection = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.RepositoryItemCalcEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.grpChecking = New DevExpress.XtraEditors.GroupControl()
        Me.pChecking = New DevExpress.XtraEditors.PanelControl()
        Me.calOutOfBalance = New DevExpress.XtraEditors.CalcEdit()
        Me.calTotalCredit = New DevExpress.XtraEditors.CalcEdit()
        Me.calTotalDebit = New DevExpress.XtraEditors.CalcEdit()
        Me.lblOutOfBalance = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotalCredit = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotalDebit = New DevExpress.XtraEditors.LabelControl()
        Me.pButton = New DevExpress.XtraEditors.PanelControl()
        Me.lblErrorFundList = New DevExpress.XtraEditors.LabelControl()
        Me.btnReset = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMJournalSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSavePrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.dvpFundDetail = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.dvpLedger = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.DataGridLink1 = New DevExpress.XtraPrintingLinks.DataGridLink(Me.components)
        Me.chkPymtJournal = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.pLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pLeft.SuspendLayout()
        CType(Me.grpLedger, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpLedger.SuspendLayout()
        CType(Me.cmbAssetAccCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbLedgerType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mmDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbAccountCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpOptional, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpOptional.SuspendLayout()
        CType(Me.txtReferenceID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpFund, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFund.SuspendLayout()
        CType(Me.dtpAccDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpAccDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbCurrency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbFundCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpJournalMode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpJournalMode.SuspendLayout()
        CType(Me.pRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pRight.SuspendLayout()
        CType(Me.grpLedgerEntrys, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpLedgerEntrys.SuspendLayout()
        CType(Me.gcLedger, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpChecking, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChecking.SuspendLayout()
        CType(Me.pChecking, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pChecking.SuspendLayout()
        CType(Me.calOutOfBalance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calTotalCredit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calTotalDebit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pButton.SuspendLayout()
        CType(Me.dvpFundDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpLedger, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPymtJournal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pLeft
        '
        Me.pLeft.Controls.Add(Me.grpLedger)
        Me.pLeft.Controls.Add(Me.grpOptional)
        Me.pLeft.Controls.Add(Me.grpFund)
        Me.pLeft.Controls.Add(Me.grpJournalMode)
        Me.pLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pLeft.Location = New System.Drawing.Point(0, 0)
        Me.pLeft.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pLeft.Name = "pLeft"
        Me.pLeft.Size = New System.Drawing.Size(369, 723)
        Me.pLeft.TabIndex = 44
        '
        'grpLedger
        '
        Me.grpLedger.Controls.Add(Me.lblAssetAccCode)
        Me.grpLedger.Controls.Add(Me.cmbAssetAccCode)
        Me.grpLedger.Controls.Add(Me.btnAddLedger)
        Me.grpLedger.Controls.Add(Me.lblAmount)
        Me.grpLedger.Controls.Add(Me.calAmount)
        Me.grpLedger.Controls.Add(Me.lblLedgerType)
        Me.grpLedger.Controls.Add(Me.CmbLedgerType)
        Me.grpLedger.Controls.Add(Me.lblLedgerDesc)
        Me.grpLedger.Controls.Add(Me.mmDescription)
        Me.grpLedger.Controls.Add(Me.lblAccCode)
        Me.grpLedger.Controls.Add(Me.CmbAccountCode)
        Me.grpLedger.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpLedger.Location = New System.Drawing.Point(2, 266)
        Me.grpLedger.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpLedger.Name = "grpLedger"
        Me.grpLedger.Size = New System.Drawing.Size(365, 347)
        Me.grpLedger.TabIndex = 1
        Me.grpLedger.Text = "grpLedger"
        '
        'lblAssetAccCode
        '
        Me.lblAssetAccCode.Location = New System.Drawing.Point(30, 78)
        Me.lblAssetAccCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblAssetAccCode.Name = "lblAssetAccCode"
        Me.lblAssetAccCode.Size = New System.Drawing.Size(93, 16)
        Me.lblAssetAccCode.TabIndex = 9
        Me.lblAssetAccCode.Text = "lblAssetAccCode"
        '
        'cmbAssetAccCode
        '
        Me.cmbAssetAccCode.Location = New System.Drawing.Point(140, 74)
        Me.cmbAssetAccCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbAssetAccCode.Name = "cmbAssetAccCode"
        Me.cmbAssetAccCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbAssetAccCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbAssetAccCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbAssetAccCode.Properties.DropDownRows = 8
        Me.cmbAssetAccCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbAssetAccCode.Properties.HotTrackItems = False
        Me.cmbAssetAccCode.Properties.NullText = ""
        Me.cmbAssetAccCode.Properties.PopupWidth = 350
        Me.cmbAssetAccCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbAssetAccCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbAssetAccCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbAssetAccCode.Size = New System.Drawing.Size(175, 22)
        Me.cmbAssetAccCode.TabIndex = 7
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpLedger.SetValidationRule(Me.cmbAssetAccCode, ConditionValidationRule1)
        '
        'btnAddLedger
        '
        Me.btnAddLedger.ImageOptions.Image = CType(resources.GetObject("btnAddLedger.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAddLedger.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnAddLedger.Location = New System.Drawing.Point(138, 265)
        Me.btnAddLedger.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnAddLedger.Name = "btnAddLedger"
        Me.btnAddLedger.Size = New System.Drawing.Size(117, 69)
        Me.btnAddLedger.TabIndex = 11
        Me.btnAddLedger.Text = "btnAddLedger"
        '
        'lblAmount
        '
        Me.lblAmount.Location = New System.Drawing.Point(30, 239)
        Me.lblAmount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(57, 16)
        Me.lblAmount.TabIndex = 8
        Me.lblAmount.Text = "lblAmount"
        '
        'calAmount
        '
        Me.calAmount.Location = New System.Drawing.Point(138, 235)
        Me.calAmount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.calAmount.Name = "calAmount"
        Me.calAmount.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calAmount.Properties.Appearance.Options.UseBackColor = True
        Me.calAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calAmount.Size = New System.Drawing.Size(117, 22)
        Me.calAmount.TabIndex = 10
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule2.ErrorText = "This value is not valid"
        ConditionValidationRule2.Value1 = 0
        Me.dvpLedger.SetValidationRule(Me.calAmount, ConditionValidationRule2)
        '
        'lblLedgerType
        '
        Me.lblLedgerType.Location = New System.Drawing.Point(30, 207)
        Me.lblLedgerType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblLedgerType.Name = "lblLedgerType"
        Me.lblLedgerType.Size = New System.Drawing.Size(80, 16)
        Me.lblLedgerType.TabIndex = 7
        Me.lblLedgerType.Text = "lblLedgerType"
        '
        'CmbLedgerType
        '
        Me.CmbLedgerType.Location = New System.Drawing.Point(138, 203)
        Me.CmbLedgerType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbLedgerType.Name = "CmbLedgerType"
        Me.CmbLedgerType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbLedgerType.Properties.Appearance.Options.UseBackColor = True
        Me.CmbLedgerType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbLedgerType.Size = New System.Drawing.Size(117, 22)
        Me.CmbLedgerType.TabIndex = 9
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpLedger.SetValidationRule(Me.CmbLedgerType, ConditionValidationRule3)
        '
        'lblLedgerDesc
        '
        Me.lblLedgerDesc.Location = New System.Drawing.Point(30, 108)
        Me.lblLedgerDesc.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblLedgerDesc.Name = "lblLedgerDesc"
        Me.lblLedgerDesc.Size = New System.Drawing.Size(79, 16)
        Me.lblLedgerDesc.TabIndex = 5
        Me.lblLedgerDesc.Text = "lblLedgerDesc"
        '
        'mmDescription
        '
        Me.mmDescription.Location = New System.Drawing.Point(138, 106)
        Me.mmDescription.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.mmDescription.Name = "mmDescription"
        Me.mmDescription.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.mmDescription.Properties.Appearance.Options.UseBackColor = True
        Me.mmDescription.Properties.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.mmDescription.Size = New System.Drawing.Size(202, 92)
        Me.mmDescription.TabIndex = 8
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpLedger.SetValidationRule(Me.mmDescription, ConditionValidationRule4)
        '
        'lblAccCode
        '
        Me.lblAccCode.Location = New System.Drawing.Point(30, 46)
        Me.lblAccCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblAccCode.Name = "lblAccCode"
        Me.lblAccCode.Size = New System.Drawing.Size(62, 16)
        Me.lblAccCode.TabIndex = 2
        Me.lblAccCode.Text = "lblAccCode"
        '
        'CmbAccountCode
        '
        Me.CmbAccountCode.Location = New System.Drawing.Point(140, 42)
        Me.CmbAccountCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAccountCode.Name = "CmbAccountCode"
        Me.CmbAccountCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbAccountCode.Properties.Appearance.Options.UseBackColor = True
        Me.CmbAccountCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbAccountCode.Properties.DropDownRows = 8
        Me.CmbAccountCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbAccountCode.Properties.HotTrackItems = False
        Me.CmbAccountCode.Properties.NullText = ""
        Me.CmbAccountCode.Properties.PopupWidth = 350
        Me.CmbAccountCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbAccountCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbAccountCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbAccountCode.Size = New System.Drawing.Size(175, 22)
        Me.CmbAccountCode.TabIndex = 6
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.dvpLedger.SetValidationRule(Me.CmbAccountCode, ConditionValidationRule5)
        '
        'grpOptional
        '
        Me.grpOptional.Controls.Add(Me.chkPymtJournal)
        Me.grpOptional.Controls.Add(Me.lblReferenceID)
        Me.grpOptional.Controls.Add(Me.txtReferenceID)
        Me.grpOptional.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.grpOptional.Location = New System.Drawing.Point(2, 613)
        Me.grpOptional.Name = "grpOptional"
        Me.grpOptional.Size = New System.Drawing.Size(365, 108)
        Me.grpOptional.TabIndex = 3
        Me.grpOptional.Text = "grpOptional"
        '
        'lblReferenceID
        '
        Me.lblReferenceID.Location = New System.Drawing.Point(28, 42)
        Me.lblReferenceID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblReferenceID.Name = "lblReferenceID"
        Me.lblReferenceID.Size = New System.Drawing.Size(83, 16)
        Me.lblReferenceID.TabIndex = 6
        Me.lblReferenceID.Text = "lblReferenceID"
        '
        'txtReferenceID
        '
        Me.txtReferenceID.Location = New System.Drawing.Point(136, 39)
        Me.txtReferenceID.Name = "txtReferenceID"
        Me.txtReferenceID.Properties.MaxLength = 19
        Me.txtReferenceID.Size = New System.Drawing.Size(175, 22)
        Me.txtReferenceID.TabIndex = 12
        '
        'grpFund
        '
        Me.grpFund.Controls.Add(Me.lblAccDate)
        Me.grpFund.Controls.Add(Me.dtpAccDate)
        Me.grpFund.Controls.Add(Me.lblCurrency)
        Me.grpFund.Controls.Add(Me.CmbCurrency)
        Me.grpFund.Controls.Add(Me.CmbFundCode)
        Me.grpFund.Controls.Add(Me.lblFundCode)
        Me.grpFund.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpFund.Location = New System.Drawing.Point(2, 118)
        Me.grpFund.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpFund.Name = "grpFund"
        Me.grpFund.Size = New System.Drawing.Size(365, 148)
        Me.grpFund.TabIndex = 0
        Me.grpFund.Text = "grpFund"
        '
        'lblAccDate
        '
        Me.lblAccDate.Location = New System.Drawing.Point(30, 108)
        Me.lblAccDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblAccDate.Name = "lblAccDate"
        Me.lblAccDate.Size = New System.Drawing.Size(59, 16)
        Me.lblAccDate.TabIndex = 5
        Me.lblAccDate.Text = "lblAccDate"
        '
        'dtpAccDate
        '
        Me.dtpAccDate.EditValue = Nothing
        Me.dtpAccDate.Location = New System.Drawing.Point(140, 105)
        Me.dtpAccDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dtpAccDate.Name = "dtpAccDate"
        Me.dtpAccDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpAccDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpAccDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpAccDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpAccDate.Size = New System.Drawing.Size(117, 22)
        Me.dtpAccDate.TabIndex = 5
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.dvpFundDetail.SetValidationRule(Me.dtpAccDate, ConditionValidationRule6)
        '
        'lblCurrency
        '
        Me.lblCurrency.Location = New System.Drawing.Point(30, 76)
        Me.lblCurrency.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblCurrency.Name = "lblCurrency"
        Me.lblCurrency.Size = New System.Drawing.Size(64, 16)
        Me.lblCurrency.TabIndex = 3
        Me.lblCurrency.Text = "lblCurrency"
        '
        'CmbCurrency
        '
        Me.CmbCurrency.Location = New System.Drawing.Point(140, 73)
        Me.CmbCurrency.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbCurrency.Name = "CmbCurrency"
        Me.CmbCurrency.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCurrency.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCurrency.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbCurrency.Properties.DropDownRows = 8
        Me.CmbCurrency.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbCurrency.Properties.HotTrackItems = False
        Me.CmbCurrency.Properties.NullText = ""
        Me.CmbCurrency.Properties.PopupWidth = 350
        Me.CmbCurrency.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbCurrency.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbCurrency.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCurrency.Size = New System.Drawing.Size(175, 22)
        Me.CmbCurrency.TabIndex = 4
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.dvpFundDetail.SetValidationRule(Me.CmbCurrency, ConditionValidationRule7)
        '
        'CmbFundCode
        '
        Me.CmbFundCode.Location = New System.Drawing.Point(140, 41)
        Me.CmbFundCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbFundCode.Name = "CmbFundCode"
        Me.CmbFundCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbFundCode.Properties.Appearance.Options.UseBackColor = True
        Me.CmbFundCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbFundCode.Properties.DropDownRows = 8
        Me.CmbFundCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbFundCode.Properties.HotTrackItems = False
        Me.CmbFundCode.Properties.NullText = ""
        Me.CmbFundCode.Properties.PopupWidth = 350
        Me.CmbFundCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbFundCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbFundCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbFundCode.Size = New System.Drawing.Size(175, 22)
        Me.CmbFundCode.TabIndex = 3
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.dvpFundDetail.SetValidationRule(Me.CmbFundCode, ConditionValidationRule8)
        '
        'lblFundCode
        '
        Me.lblFundCode.Location = New System.Drawing.Point(30, 44)
        Me.lblFundCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblFundCode.Name = "lblFundCode"
        Me.lblFundCode.Size = New System.Drawing.Size(70, 16)
        Me.lblFundCode.TabIndex = 0
        Me.lblFundCode.Text = "lblFundCode"
        '
        'grpJournalMode
        '
        Me.grpJournalMode.Controls.Add(Me.btnBatchUpload)
        Me.grpJournalMode.Controls.Add(Me.btnSingleEntry)
        Me.grpJournalMode.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpJournalMode.Location = New System.Drawing.Point(2, 2)
        Me.grpJournalMode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpJournalMode.Name = "grpJournalMode"
        Me.grpJournalMode.Size = New System.Drawing.Size(365, 116)
        Me.grpJournalMode.TabIndex = 2
        Me.grpJournalMode.Text = "grpJournalMode"
        '
        'btnBatchUpload
        '
        Me.btnBatchUpload.ImageOptions.Image = CType(resources.GetObject("btnBatchUpload.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBatchUpload.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnBatchUpload.Location = New System.Drawing.Point(176, 38)
        Me.btnBatchUpload.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnBatchUpload.Name = "btnBatchUpload"
        Me.btnBatchUpload.Size = New System.Drawing.Size(117, 69)
        Me.btnBatchUpload.TabIndex = 2
        Me.btnBatchUpload.Text = "btnBatchUpload"
        '
        'btnSingleEntry
        '
        Me.btnSingleEntry.ImageOptions.Image = CType(resources.GetObject("btnSingleEntry.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSingleEntry.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnSingleEntry.Location = New System.Drawing.Point(52, 38)
        Me.btnSingleEntry.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSingleEntry.Name = "btnSingleEntry"
        Me.btnSingleEntry.Size = New System.Drawing.Size(117, 69)
        Me.btnSingleEntry.TabIndex = 1
        Me.btnSingleEntry.Text = "btnSingleEntry"
        '
        'pRight
        '
        Me.pRight.Controls.Add(Me.grpLedgerEntrys)
        Me.pRight.Controls.Add(Me.pButton)
        Me.pRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pRight.Location = New System.Drawing.Point(369, 0)
        Me.pRight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pRight.Name = "pRight"
        Me.pRight.Size = New System.Drawing.Size(857, 723)
        Me.pRight.TabIndex = 45
        '
        'grpLedgerEntrys
        '
        Me.grpLedgerEntrys.Controls.Add(Me.gcLedger)
        Me.grpLedgerEntrys.Controls.Add(Me.grpChecking)
        Me.grpLedgerEntrys.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpLedgerEntrys.Location = New System.Drawing.Point(2, 2)
        Me.grpLedgerEntrys.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpLedgerEntrys.Name = "grpLedgerEntrys"
        Me.grpLedgerEntrys.Size = New System.Drawing.Size(853, 638)
        Me.grpLedgerEntrys.TabIndex = 2
        Me.grpLedgerEntrys.Text = "grpLedgerEntrys"
        '
        'gcLedger
        '
        Me.gcLedger.Cursor = System.Windows.Forms.Cursors.Default
        Me.gcLedger.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.gcLedger.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcLedger.Location = New System.Drawing.Point(2, 28)
        Me.gcLedger.MainView = Me.GridView
        Me.gcLedger.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcLedger.Name = "gcLedger"
        Me.gcLedger.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCalcEdit1, Me.RepositoryItemCalcEdit2, Me.RepositoryItemPictureEdit1, Me.RepositoryItemButtonEdit1})
        Me.gcLedger.Size = New System.Drawing.Size(849, 534)
        Me.gcLedger.TabIndex = 0
        Me.gcLedger.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView, Me.GridView2})
        '
        'GridView
        '
        Me.GridView.Appearance.EvenRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvColFundCode, Me.gvColGLCode, Me.gvColAssetAccCode, Me.gvColAccount, Me.gvColDebit, Me.gvColCredit, Me.gvColDescription, Me.gvcolSelection})
        Me.GridView.GridControl = Me.gcLedger
        Me.GridView.Name = "GridView"
        Me.GridView.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView.OptionsCustomization.AllowFilter = False
        Me.GridView.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView.OptionsView.ShowGroupedColumns = True
        '
        'gvColFundCode
        '
        Me.gvColFundCode.Caption = "gvColFundCode"
        Me.gvColFundCode.FieldName = "FundCode"
        Me.gvColFundCode.Name = "gvColFundCode"
        Me.gvColFundCode.OptionsColumn.AllowEdit = False
        Me.gvColFundCode.Visible = True
        Me.gvColFundCode.VisibleIndex = 0
        Me.gvColFundCode.Width = 95
        '
        'gvColGLCode
        '
        Me.gvColGLCode.Caption = "gvColGLCode"
        Me.gvColGLCode.FieldName = "GLCode"
        Me.gvColGLCode.Name = "gvColGLCode"
        Me.gvColGLCode.OptionsColumn.AllowEdit = False
        Me.gvColGLCode.Visible = True
        Me.gvColGLCode.VisibleIndex = 1
        Me.gvColGLCode.Width = 95
        '
        'gvColAssetAccCode
        '
        Me.gvColAssetAccCode.Caption = "gvColAssetAccCode"
        Me.gvColAssetAccCode.FieldName = "AssetAccCode"
        Me.gvColAssetAccCode.Name = "gvColAssetAccCode"
        Me.gvColAssetAccCode.OptionsColumn.AllowEdit = False
        Me.gvColAssetAccCode.OptionsColumn.FixedWidth = True
        Me.gvColAssetAccCode.Visible = True
        Me.gvColAssetAccCode.VisibleIndex = 2
        Me.gvColAssetAccCode.Width = 120
        '
        'gvColAccount
        '
        Me.gvColAccount.Caption = "gvColAccount"
        Me.gvColAccount.FieldName = "Account"
        Me.gvColAccount.Name = "gvColAccount"
        Me.gvColAccount.OptionsColumn.AllowEdit = False
        Me.gvColAccount.Visible = True
        Me.gvColAccount.VisibleIndex = 3
        Me.gvColAccount.Width = 95
        '
        'gvColDebit
        '
        Me.gvColDebit.Caption = "gvColDebit"
        Me.gvColDebit.DisplayFormat.FormatString = "{0:n}"
        Me.gvColDebit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColDebit.FieldName = "Debit"
        Me.gvColDebit.Name = "gvColDebit"
        Me.gvColDebit.OptionsColumn.AllowEdit = False
        Me.gvColDebit.Visible = True
        Me.gvColDebit.VisibleIndex = 4
        Me.gvColDebit.Width = 95
        '
        'gvColCredit
        '
        Me.gvColCredit.Caption = "gvColCredit"
        Me.gvColCredit.DisplayFormat.FormatString = "{0:n}"
        Me.gvColCredit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColCredit.FieldName = "Credit"
        Me.gvColCredit.Name = "gvColCredit"
        Me.gvColCredit.OptionsColumn.AllowEdit = False
        Me.gvColCredit.Visible = True
        Me.gvColCredit.VisibleIndex = 5
        Me.gvColCredit.Width = 95
        '
        'gvColDescription
        '
        Me.gvColDescription.Caption = "gvColDescription"
        Me.gvColDescription.FieldName = "Description"
        Me.gvColDescription.Name = "gvColDescription"
        Me.gvColDescription.OptionsColumn.AllowEdit = False
        Me.gvColDescription.Visible = True
        Me.gvColDescription.VisibleIndex = 6
        Me.gvColDescription.Width = 95
        '
        'gvcolSelection
        '
        Me.gvcolSelection.ColumnEdit = Me.RepositoryItemButtonEdit1
        Me.gvcolSelection.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.gvcolSelection.Name = "gvcolSelection"
        Me.gvcolSelection.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.gvcolSelection.UnboundType = DevExpress.Data.UnboundColumnType.[Object]
        Me.gvcolSelection.Visible = True
        Me.gvcolSelection.VisibleIndex = 7
        Me.gvcolSelection.Width = 50
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        EditorButtonImageOptions3.EnableTransparency = False
        EditorButtonImageOptions3.Image = CType(resources.GetObject("EditorButtonImageOptions3.Image"), System.Drawing.Image)
        EditorButtonImageOptions4.EnableTransparency = False
        EditorButtonImageOptions4.Image = CType(resources.GetObject("EditorButtonImageOptions4.Image"), System.Drawing.Image)
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", 20, True, True, True, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", 20, True, True, True, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'RepositoryItemCalcEdit2
        '
        Me.RepositoryItemCalcEdit2.AutoHeight = False
        Me.RepositoryItemCalcEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit2.Name = "RepositoryItemCalcEdit2"
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.gcLedger
        Me.GridView2.Name = "GridView2"
        '
        'grpChecking
        '
        Me.grpChecking.Controls.Add(Me.pChecking)
        Me.grpChecking.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.grpChecking.Location = New System.Drawing.Point(2, 562)
        Me.grpChecking.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpChecking.Name = "grpChecking"
        Me.grpChecking.Size = New System.Drawing.Size(849, 74)
        Me.grpChecking.TabIndex = 0
        Me.grpChecking.Text = "grpChecking"
        '
        'pChecking
        '
        Me.pChecking.Controls.Add(Me.calOutOfBalance)
        Me.pChecking.Controls.Add(Me.calTotalCredit)
        Me.pChecking.Controls.Add(Me.calTotalDebit)
        Me.pChecking.Controls.Add(Me.lblOutOfBalance)
        Me.pChecking.Controls.Add(Me.lblTotalCredit)
        Me.pChecking.Controls.Add(Me.lblTotalDebit)
        Me.pChecking.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pChecking.Location = New System.Drawing.Point(2, 28)
        Me.pChecking.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pChecking.Name = "pChecking"
        Me.pChecking.Size = New System.Drawing.Size(845, 44)
        Me.pChecking.TabIndex = 0
        '
        'calOutOfBalance
        '
        Me.calOutOfBalance.Location = New System.Drawing.Point(638, 11)
        Me.calOutOfBalance.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.calOutOfBalance.Name = "calOutOfBalance"
        Me.calOutOfBalance.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calOutOfBalance.Properties.ReadOnly = True
        Me.calOutOfBalance.Size = New System.Drawing.Size(146, 22)
        Me.calOutOfBalance.TabIndex = 11
        '
        'calTotalCredit
        '
        Me.calTotalCredit.Location = New System.Drawing.Point(356, 11)
        Me.calTotalCredit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.calTotalCredit.Name = "calTotalCredit"
        Me.calTotalCredit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calTotalCredit.Properties.ReadOnly = True
        Me.calTotalCredit.Size = New System.Drawing.Size(146, 22)
        Me.calTotalCredit.TabIndex = 10
        '
        'calTotalDebit
        '
        Me.calTotalDebit.Location = New System.Drawing.Point(98, 11)
        Me.calTotalDebit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.calTotalDebit.Name = "calTotalDebit"
        Me.calTotalDebit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calTotalDebit.Properties.ReadOnly = True
        Me.calTotalDebit.Size = New System.Drawing.Size(146, 22)
        Me.calTotalDebit.TabIndex = 9
        '
        'lblOutOfBalance
        '
        Me.lblOutOfBalance.Location = New System.Drawing.Point(534, 15)
        Me.lblOutOfBalance.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblOutOfBalance.Name = "lblOutOfBalance"
        Me.lblOutOfBalance.Size = New System.Drawing.Size(90, 16)
        Me.lblOutOfBalance.TabIndex = 7
        Me.lblOutOfBalance.Text = "lblOutOfBalance"
        '
        'lblTotalCredit
        '
        Me.lblTotalCredit.Location = New System.Drawing.Point(272, 15)
        Me.lblTotalCredit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblTotalCredit.Name = "lblTotalCredit"
        Me.lblTotalCredit.Size = New System.Drawing.Size(76, 16)
        Me.lblTotalCredit.TabIndex = 6
        Me.lblTotalCredit.Text = "lblTotalCredit"
        '
        'lblTotalDebit
        '
        Me.lblTotalDebit.Location = New System.Drawing.Point(19, 15)
        Me.lblTotalDebit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblTotalDebit.Name = "lblTotalDebit"
        Me.lblTotalDebit.Size = New System.Drawing.Size(71, 16)
        Me.lblTotalDebit.TabIndex = 3
        Me.lblTotalDebit.Text = "lblTotalDebit"
        '
        'pButton
        '
        Me.pButton.Controls.Add(Me.lblErrorFundList)
        Me.pButton.Controls.Add(Me.btnReset)
        Me.pButton.Controls.Add(Me.btnMJournalSave)
        Me.pButton.Controls.Add(Me.btnSavePrint)
        Me.pButton.Controls.Add(Me.btnPrint)
        Me.pButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pButton.Location = New System.Drawing.Point(2, 640)
        Me.pButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pButton.Name = "pButton"
        Me.pButton.Size = New System.Drawing.Size(853, 81)
        Me.pButton.TabIndex = 0
        '
        'lblErrorFundList
        '
        Me.lblErrorFundList.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblErrorFundList.Appearance.Options.UseForeColor = True
        Me.lblErrorFundList.Location = New System.Drawing.Point(23, 5)
        Me.lblErrorFundList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblErrorFundList.Name = "lblErrorFundList"
        Me.lblErrorFundList.Size = New System.Drawing.Size(89, 16)
        Me.lblErrorFundList.TabIndex = 10
        Me.lblErrorFundList.Text = "lblErrorFundList"
        Me.lblErrorFundList.Visible = False
        '
        'btnReset
        '
        Me.btnReset.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnReset.ImageOptions.Image = CType(resources.GetObject("btnReset.ImageOptions.Image"), System.Drawing.Image)
        Me.btnReset.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnReset.Location = New System.Drawing.Point(383, 2)
        Me.btnReset.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(117, 77)
        Me.btnReset.TabIndex = 13
        Me.btnReset.Text = "btnReset"
        '
        'btnMJournalSave
        '
        Me.btnMJournalSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnMJournalSave.ImageOptions.Image = CType(resources.GetObject("btnMJournalSave.ImageOptions.Image"), System.Drawing.Image)
        Me.btnMJournalSave.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnMJournalSave.Location = New System.Drawing.Point(500, 2)
        Me.btnMJournalSave.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnMJournalSave.Name = "btnMJournalSave"
        Me.btnMJournalSave.Size = New System.Drawing.Size(117, 77)
        Me.btnMJournalSave.TabIndex = 14
        Me.btnMJournalSave.Text = "btnMJournalSave"
        '
        'btnSavePrint
        '
        Me.btnSavePrint.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSavePrint.ImageOptions.Image = CType(resources.GetObject("btnSavePrint.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSavePrint.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnSavePrint.Location = New System.Drawing.Point(617, 2)
        Me.btnSavePrint.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSavePrint.Name = "btnSavePrint"
        Me.btnSavePrint.Size = New System.Drawing.Size(117, 77)
        Me.btnSavePrint.TabIndex = 15
        Me.btnSavePrint.Text = "btnSavePrint"
        '
        'btnPrint
        '
        Me.btnPrint.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnPrint.ImageOptions.Image = CType(resources.GetObject("btnPrint.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrint.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnPrint.Location = New System.Drawing.Point(734, 2)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(117, 77)
        Me.btnPrint.TabIndex = 16
        Me.btnPrint.Text = "btnPrint"
        '
        'dvpFundDetail
        '
        Me.dvpFundDetail.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'chkPymtJournal
        '
        Me.chkPymtJournal.Location = New System.Drawing.Point(136, 71)
        Me.chkPymtJournal.Name = "chkPymtJournal"
        Me.chkPymtJournal.Properties.AutoWidth = True
        Me.chkPymtJournal.Properties.Caption = "chkPymtJournal"
        Me.chkPymtJournal.Size = New System.Drawing.Size(112, 21)
        Me.chkPymtJournal.TabIndex = 18
        '
        'UcRPManualJournalEntryScr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pRight)
        Me.Controls.Add(Me.pLeft)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "UcRPManualJournalEntryScr"
        Me.Size = New System.Drawing.Size(1226, 723)
        CType(Me.pLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pLeft.ResumeLayout(False)
        CType(Me.grpLedger, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpLedger.ResumeLayout(False)
        Me.grpLedger.PerformLayout()
        CType(Me.cmbAssetAccCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbLedgerType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mmDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbAccountCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpOptional, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpOptional.ResumeLayout(False)
        Me.grpOptional.PerformLayout()
        CType(Me.txtReferenceID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpFund, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFund.ResumeLayout(False)
        Me.grpFund.PerformLayout()
        CType(Me.dtpAccDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpAccDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCurrency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbFundCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpJournalMode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpJournalMode.ResumeLayout(False)
        CType(Me.pRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pRight.ResumeLayout(False)
        CType(Me.grpLedgerEntrys, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpLedgerEntrys.ResumeLayout(False)
        CType(Me.gcLedger, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpChecking, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChecking.ResumeLayout(False)
        CType(Me.pChecking, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pChecking.ResumeLayout(False)
        Me.pChecking.PerformLayout()
        CType(Me.calOutOfBalance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calTotalCredit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calTotalDebit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pButton.ResumeLayout(False)
        Me.pButton.PerformLayout()
        CType(Me.dvpFundDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpLedger, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPymtJournal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
