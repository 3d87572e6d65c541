<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCRAAgentPaymentFile
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCRAAgentPaymentFile))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.gcReverseRepo = New DevExpress.XtraEditors.GroupControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.ceSelectAll2 = New DevExpress.XtraEditors.CheckEdit()
        Me.btnLoad = New DevExpress.XtraEditors.SimpleButton()
        Me.deUploadDate = New DevExpress.XtraEditors.DateEdit()
        Me.lblPlacementDate = New DevExpress.XtraEditors.LabelControl()
        Me.btnGenerate = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbBatchID = New FendarenControls.FendarenLookUpEdit()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.ceSelectAll = New DevExpress.XtraEditors.CheckEdit()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBatchUpload = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.gcAgentPaymentFile = New DevExpress.XtraGrid.GridControl()
        Me.gvAgentPaymentFile = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvSelect = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.gvqAgentCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvBeneficiaryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvqCPCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvBeneficiaryName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvBeneficiaryBankAcc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvBICCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvqCurrencyCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvPaymentType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvPaymentNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvUploadDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvPaymentDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvqTrnCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvVoucherNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmbBankAcc = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.gcReverseRepo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcReverseRepo.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.ceSelectAll2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deUploadDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deUploadDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBatchID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.ceSelectAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.gcAgentPaymentFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAgentPaymentFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBankAcc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcReverseRepo
        '
        Me.gcReverseRepo.Controls.Add(Me.XtraTabControl1)
        Me.gcReverseRepo.Dock = System.Windows.Forms.DockStyle.Top
        Me.gcReverseRepo.Location = New System.Drawing.Point(0, 0)
        Me.gcReverseRepo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcReverseRepo.Name = "gcReverseRepo"
        Me.gcReverseRepo.Size = New System.Drawing.Size(1365, 225)
        Me.gcReverseRepo.TabIndex = 1
        Me.gcReverseRepo.Text = "Agent Payment File"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(2, 28)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
        Me.XtraTabControl1.Size = New System.Drawing.Size(1361, 195)
        Me.XtraTabControl1.TabIndex = 28
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage2.Controls.Add(Me.cmbBankAcc)
        Me.XtraTabPage2.Controls.Add(Me.ceSelectAll2)
        Me.XtraTabPage2.Controls.Add(Me.btnLoad)
        Me.XtraTabPage2.Controls.Add(Me.deUploadDate)
        Me.XtraTabPage2.Controls.Add(Me.lblPlacementDate)
        Me.XtraTabPage2.Controls.Add(Me.btnGenerate)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage2.Controls.Add(Me.cmbBatchID)
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage2.MaxTabPageWidth = 500
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1359, 167)
        Me.XtraTabPage2.Text = "Generate Agent Payment File"
        '
        'ceSelectAll2
        '
        Me.ceSelectAll2.Location = New System.Drawing.Point(17, 128)
        Me.ceSelectAll2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ceSelectAll2.Name = "ceSelectAll2"
        Me.ceSelectAll2.Properties.Caption = "Select All"
        Me.ceSelectAll2.Size = New System.Drawing.Size(87, 21)
        Me.ceSelectAll2.TabIndex = 19
        '
        'btnLoad
        '
        Me.btnLoad.ImageOptions.Image = CType(resources.GetObject("btnLoad.ImageOptions.Image"), System.Drawing.Image)
        Me.btnLoad.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnLoad.Location = New System.Drawing.Point(411, 20)
        Me.btnLoad.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(117, 91)
        Me.btnLoad.TabIndex = 18
        Me.btnLoad.Text = "btnLoad"
        '
        'deUploadDate
        '
        Me.deUploadDate.EditValue = Nothing
        Me.deUploadDate.Location = New System.Drawing.Point(154, 76)
        Me.deUploadDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.deUploadDate.Name = "deUploadDate"
        Me.deUploadDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deUploadDate.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[False]
        Me.deUploadDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deUploadDate.Properties.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.deUploadDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.deUploadDate.Properties.EditFormat.FormatString = "dd-MMM-yyyy"
        Me.deUploadDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.deUploadDate.Properties.Mask.EditMask = "dd-MMM-yyyy"
        Me.deUploadDate.Size = New System.Drawing.Size(175, 22)
        Me.deUploadDate.TabIndex = 17
        '
        'lblPlacementDate
        '
        Me.lblPlacementDate.Location = New System.Drawing.Point(28, 80)
        Me.lblPlacementDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblPlacementDate.Name = "lblPlacementDate"
        Me.lblPlacementDate.Size = New System.Drawing.Size(78, 16)
        Me.lblPlacementDate.TabIndex = 16
        Me.lblPlacementDate.Text = "Upload Date :"
        '
        'btnGenerate
        '
        Me.btnGenerate.ImageOptions.Image = CType(resources.GetObject("btnGenerate.ImageOptions.Image"), System.Drawing.Image)
        Me.btnGenerate.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnGenerate.Location = New System.Drawing.Point(534, 20)
        Me.btnGenerate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnGenerate.Name = "btnGenerate"
        Me.btnGenerate.Size = New System.Drawing.Size(117, 91)
        Me.btnGenerate.TabIndex = 15
        Me.btnGenerate.Text = "btnGenerate"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(28, 48)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl4.TabIndex = 14
        Me.LabelControl4.Text = "Batch ID :"
        '
        'cmbBatchID
        '
        Me.cmbBatchID.Location = New System.Drawing.Point(154, 44)
        Me.cmbBatchID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbBatchID.Name = "cmbBatchID"
        Me.cmbBatchID.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBatchID.Properties.Appearance.Options.UseBackColor = True
        ToolTipTitleItem1.Text = "Fund Code"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Click to view Fund Code." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.cmbBatchID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, SuperToolTip1, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.cmbBatchID.Properties.DropDownRows = 8
        Me.cmbBatchID.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbBatchID.Properties.HotTrackItems = False
        Me.cmbBatchID.Properties.NullText = ""
        Me.cmbBatchID.Properties.PopupWidth = 408
        Me.cmbBatchID.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbBatchID.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbBatchID.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbBatchID.Size = New System.Drawing.Size(175, 22)
        Me.cmbBatchID.TabIndex = 13
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.ceSelectAll)
        Me.XtraTabPage1.Controls.Add(Me.btnRefresh)
        Me.XtraTabPage1.Controls.Add(Me.btnBatchUpload)
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1359, 167)
        Me.XtraTabPage1.Text = "Batch and Upload"
        '
        'ceSelectAll
        '
        Me.ceSelectAll.Location = New System.Drawing.Point(20, 127)
        Me.ceSelectAll.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ceSelectAll.Name = "ceSelectAll"
        Me.ceSelectAll.Properties.Caption = "Select All"
        Me.ceSelectAll.Size = New System.Drawing.Size(87, 21)
        Me.ceSelectAll.TabIndex = 12
        '
        'btnRefresh
        '
        Me.btnRefresh.ImageOptions.Image = CType(resources.GetObject("btnRefresh.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRefresh.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnRefresh.Location = New System.Drawing.Point(57, 28)
        Me.btnRefresh.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(117, 91)
        Me.btnRefresh.TabIndex = 11
        Me.btnRefresh.Text = "btnRefresh"
        '
        'btnBatchUpload
        '
        Me.btnBatchUpload.ImageOptions.Image = CType(resources.GetObject("btnBatchUpload.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBatchUpload.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnBatchUpload.Location = New System.Drawing.Point(216, 28)
        Me.btnBatchUpload.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnBatchUpload.Name = "btnBatchUpload"
        Me.btnBatchUpload.Size = New System.Drawing.Size(117, 91)
        Me.btnBatchUpload.TabIndex = 10
        Me.btnBatchUpload.Text = "btnBatchUpload"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.gcAgentPaymentFile)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 225)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1365, 601)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Gridview for Agent Payment"
        '
        'gcAgentPaymentFile
        '
        Me.gcAgentPaymentFile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAgentPaymentFile.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcAgentPaymentFile.Location = New System.Drawing.Point(2, 28)
        Me.gcAgentPaymentFile.MainView = Me.gvAgentPaymentFile
        Me.gcAgentPaymentFile.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcAgentPaymentFile.Name = "gcAgentPaymentFile"
        Me.gcAgentPaymentFile.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.gcAgentPaymentFile.Size = New System.Drawing.Size(1361, 571)
        Me.gcAgentPaymentFile.TabIndex = 0
        Me.gcAgentPaymentFile.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAgentPaymentFile})
        '
        'gvAgentPaymentFile
        '
        Me.gvAgentPaymentFile.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvSelect, Me.gvqAgentCode, Me.gvBeneficiaryID, Me.gvqCPCode, Me.gvBeneficiaryName, Me.gvBeneficiaryBankAcc, Me.gvBICCode, Me.gvqCurrencyCode, Me.gvAmount, Me.gvPaymentType, Me.gvPaymentNo, Me.gvStatus, Me.gvUploadDate, Me.gvPaymentDate, Me.gvqTrnCode, Me.gvVoucherNo})
        Me.gvAgentPaymentFile.DetailHeight = 431
        Me.gvAgentPaymentFile.GridControl = Me.gcAgentPaymentFile
        Me.gvAgentPaymentFile.Name = "gvAgentPaymentFile"
        Me.gvAgentPaymentFile.OptionsView.ShowFooter = True
        Me.gvAgentPaymentFile.OptionsView.ShowGroupPanel = False
        '
        'gvSelect
        '
        Me.gvSelect.Caption = "Select"
        Me.gvSelect.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.gvSelect.FieldName = "Select"
        Me.gvSelect.MinWidth = 23
        Me.gvSelect.Name = "gvSelect"
        Me.gvSelect.Visible = True
        Me.gvSelect.VisibleIndex = 0
        Me.gvSelect.Width = 87
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'gvqAgentCode
        '
        Me.gvqAgentCode.Caption = "Agent Code"
        Me.gvqAgentCode.FieldName = "qAgentCode"
        Me.gvqAgentCode.MinWidth = 23
        Me.gvqAgentCode.Name = "gvqAgentCode"
        Me.gvqAgentCode.OptionsColumn.AllowEdit = False
        Me.gvqAgentCode.Visible = True
        Me.gvqAgentCode.VisibleIndex = 1
        Me.gvqAgentCode.Width = 87
        '
        'gvBeneficiaryID
        '
        Me.gvBeneficiaryID.Caption = "Beneficiary ID"
        Me.gvBeneficiaryID.FieldName = "BeneficiaryID"
        Me.gvBeneficiaryID.MinWidth = 23
        Me.gvBeneficiaryID.Name = "gvBeneficiaryID"
        Me.gvBeneficiaryID.OptionsColumn.AllowEdit = False
        Me.gvBeneficiaryID.Visible = True
        Me.gvBeneficiaryID.VisibleIndex = 2
        Me.gvBeneficiaryID.Width = 87
        '
        'gvqCPCode
        '
        Me.gvqCPCode.Caption = "CP Code"
        Me.gvqCPCode.FieldName = "qCPCode"
        Me.gvqCPCode.MinWidth = 23
        Me.gvqCPCode.Name = "gvqCPCode"
        Me.gvqCPCode.OptionsColumn.AllowEdit = False
        Me.gvqCPCode.Visible = True
        Me.gvqCPCode.VisibleIndex = 3
        Me.gvqCPCode.Width = 87
        '
        'gvBeneficiaryName
        '
        Me.gvBeneficiaryName.Caption = "Beneficiary Name"
        Me.gvBeneficiaryName.FieldName = "BeneficiaryName"
        Me.gvBeneficiaryName.MinWidth = 23
        Me.gvBeneficiaryName.Name = "gvBeneficiaryName"
        Me.gvBeneficiaryName.OptionsColumn.AllowEdit = False
        Me.gvBeneficiaryName.Visible = True
        Me.gvBeneficiaryName.VisibleIndex = 4
        Me.gvBeneficiaryName.Width = 87
        '
        'gvBeneficiaryBankAcc
        '
        Me.gvBeneficiaryBankAcc.Caption = "Beneficiary Bank Acc"
        Me.gvBeneficiaryBankAcc.FieldName = "BeneficiaryBankAcc"
        Me.gvBeneficiaryBankAcc.MinWidth = 23
        Me.gvBeneficiaryBankAcc.Name = "gvBeneficiaryBankAcc"
        Me.gvBeneficiaryBankAcc.OptionsColumn.AllowEdit = False
        Me.gvBeneficiaryBankAcc.Visible = True
        Me.gvBeneficiaryBankAcc.VisibleIndex = 5
        Me.gvBeneficiaryBankAcc.Width = 87
        '
        'gvBICCode
        '
        Me.gvBICCode.Caption = "BIC Code"
        Me.gvBICCode.FieldName = "BICCode"
        Me.gvBICCode.MinWidth = 23
        Me.gvBICCode.Name = "gvBICCode"
        Me.gvBICCode.OptionsColumn.AllowEdit = False
        Me.gvBICCode.Visible = True
        Me.gvBICCode.VisibleIndex = 6
        Me.gvBICCode.Width = 87
        '
        'gvqCurrencyCode
        '
        Me.gvqCurrencyCode.Caption = "Currency Code"
        Me.gvqCurrencyCode.FieldName = "qCurrencyCode"
        Me.gvqCurrencyCode.MinWidth = 23
        Me.gvqCurrencyCode.Name = "gvqCurrencyCode"
        Me.gvqCurrencyCode.OptionsColumn.AllowEdit = False
        Me.gvqCurrencyCode.Visible = True
        Me.gvqCurrencyCode.VisibleIndex = 7
        Me.gvqCurrencyCode.Width = 87
        '
        'gvAmount
        '
        Me.gvAmount.Caption = "Amount"
        Me.gvAmount.DisplayFormat.FormatString = "n2"
        Me.gvAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvAmount.FieldName = "Amount"
        Me.gvAmount.MinWidth = 23
        Me.gvAmount.Name = "gvAmount"
        Me.gvAmount.OptionsColumn.AllowEdit = False
        Me.gvAmount.Visible = True
        Me.gvAmount.VisibleIndex = 8
        Me.gvAmount.Width = 87
        '
        'gvPaymentType
        '
        Me.gvPaymentType.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gvPaymentType.AppearanceCell.Options.UseBackColor = True
        Me.gvPaymentType.Caption = "Payment Type"
        Me.gvPaymentType.FieldName = "PaymentType"
        Me.gvPaymentType.MinWidth = 23
        Me.gvPaymentType.Name = "gvPaymentType"
        Me.gvPaymentType.Visible = True
        Me.gvPaymentType.VisibleIndex = 9
        Me.gvPaymentType.Width = 87
        '
        'gvPaymentNo
        '
        Me.gvPaymentNo.AppearanceCell.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.gvPaymentNo.AppearanceCell.Options.UseBackColor = True
        Me.gvPaymentNo.Caption = "Payment No/Remark"
        Me.gvPaymentNo.FieldName = "PaymentNo"
        Me.gvPaymentNo.MinWidth = 23
        Me.gvPaymentNo.Name = "gvPaymentNo"
        Me.gvPaymentNo.Visible = True
        Me.gvPaymentNo.VisibleIndex = 10
        Me.gvPaymentNo.Width = 87
        '
        'gvStatus
        '
        Me.gvStatus.Caption = "Status"
        Me.gvStatus.FieldName = "Status"
        Me.gvStatus.MinWidth = 23
        Me.gvStatus.Name = "gvStatus"
        Me.gvStatus.OptionsColumn.AllowEdit = False
        Me.gvStatus.Visible = True
        Me.gvStatus.VisibleIndex = 11
        Me.gvStatus.Width = 87
        '
        'gvUploadDate
        '
        Me.gvUploadDate.Caption = "Upload Date"
        Me.gvUploadDate.FieldName = "UploadDate"
        Me.gvUploadDate.MinWidth = 23
        Me.gvUploadDate.Name = "gvUploadDate"
        Me.gvUploadDate.OptionsColumn.AllowEdit = False
        Me.gvUploadDate.Visible = True
        Me.gvUploadDate.VisibleIndex = 12
        Me.gvUploadDate.Width = 87
        '
        'gvPaymentDate
        '
        Me.gvPaymentDate.Caption = "Payment Date"
        Me.gvPaymentDate.FieldName = "PaymentDate"
        Me.gvPaymentDate.MinWidth = 23
        Me.gvPaymentDate.Name = "gvPaymentDate"
        Me.gvPaymentDate.OptionsColumn.AllowEdit = False
        Me.gvPaymentDate.Visible = True
        Me.gvPaymentDate.VisibleIndex = 13
        Me.gvPaymentDate.Width = 87
        '
        'gvqTrnCode
        '
        Me.gvqTrnCode.Caption = "Trn Code"
        Me.gvqTrnCode.FieldName = "qTrnCode"
        Me.gvqTrnCode.MinWidth = 23
        Me.gvqTrnCode.Name = "gvqTrnCode"
        Me.gvqTrnCode.OptionsColumn.AllowEdit = False
        Me.gvqTrnCode.Visible = True
        Me.gvqTrnCode.VisibleIndex = 14
        Me.gvqTrnCode.Width = 87
        '
        'gvVoucherNo
        '
        Me.gvVoucherNo.Caption = "Voucher No"
        Me.gvVoucherNo.FieldName = "VoucherNo"
        Me.gvVoucherNo.MinWidth = 23
        Me.gvVoucherNo.Name = "gvVoucherNo"
        Me.gvVoucherNo.Width = 87
        '
        'cmbBankAcc
        '
        Me.cmbBankAcc.Location = New System.Drawing.Point(780, 44)
        Me.cmbBankAcc.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbBankAcc.Name = "cmbBankAcc"
        Me.cmbBankAcc.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBankAcc.Properties.Appearance.Options.UseBackColor = True
        ToolTipTitleItem2.Text = "Fund Code"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Click to view Fund Code." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.cmbBankAcc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, SuperToolTip2, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.cmbBankAcc.Properties.DropDownRows = 8
        Me.cmbBankAcc.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbBankAcc.Properties.HotTrackItems = False
        Me.cmbBankAcc.Properties.NullText = ""
        Me.cmbBankAcc.Properties.PopupWidth = 408
        Me.cmbBankAcc.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbBankAcc.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbBankAcc.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbBankAcc.Size = New System.Drawing.Size(175, 22)
        Me.cmbBankAcc.TabIndex = 21
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(678, 48)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(86, 16)
        Me.LabelControl1.TabIndex = 22
        Me.LabelControl1.Text = "Debiting Bank :"
        '
        'UCRAAgentPaymentFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.gcReverseRepo)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "UCRAAgentPaymentFile"
        Me.Size = New System.Drawing.Size(1365, 826)
        CType(Me.gcReverseRepo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcReverseRepo.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.ceSelectAll2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deUploadDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deUploadDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBatchID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.ceSelectAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.gcAgentPaymentFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAgentPaymentFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBankAcc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcReverseRepo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcAgentPaymentFile As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAgentPaymentFile As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnGenerate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbBatchID As FendarenControls.FendarenLookUpEdit
    Friend WithEvents btnBatchUpload As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents deUploadDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblPlacementDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnLoad As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ceSelectAll2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceSelectAll As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents gvSelect As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvqAgentCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvBeneficiaryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvqCPCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvBeneficiaryName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvBeneficiaryBankAcc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvBICCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvqCurrencyCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvPaymentType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvPaymentNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvUploadDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvPaymentDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvqTrnCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents gvVoucherNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmbBankAcc As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
