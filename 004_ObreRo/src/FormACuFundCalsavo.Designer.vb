<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormACuFundCalsavo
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
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule6 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule7 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.pRsOrderBanner = New System.Windows.Forms.Panel()
        Me.LbSubTitle = New System.Windows.Forms.Label()
        Me.LbTitle = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.gcuFundInfo = New DevExpress.XtraEditors.GroupControl()
        Me.lblPoolID = New DevExpress.XtraEditors.LabelControl()
        Me.cmbPoolID = New FendarenControls.FendarenLookUpEdit()
        Me.txtuFundName = New DevExpress.XtraEditors.TextEdit()
        Me.CalcMargin = New DevExpress.XtraEditors.CalcEdit()
        Me.lblMargin = New DevExpress.XtraEditors.LabelControl()
        Me.chkActive = New DevExpress.XtraEditors.CheckEdit()
        Me.cmbCurrency = New FendarenControls.FendarenLookUpEdit()
        Me.txtuFundCode = New DevExpress.XtraEditors.TextEdit()
        Me.CalcTrusteeRate = New DevExpress.XtraEditors.CalcEdit()
        Me.CalcMgtRate = New DevExpress.XtraEditors.CalcEdit()
        Me.lblTrusteeFeeRate = New DevExpress.XtraEditors.LabelControl()
        Me.lblMngtFeeRate = New DevExpress.XtraEditors.LabelControl()
        Me.lbluFundCurrency = New DevExpress.XtraEditors.LabelControl()
        Me.lbluFundName = New DevExpress.XtraEditors.LabelControl()
        Me.lbluFundCode = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.DvpUFund = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.pRsOrderBanner.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcuFundInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcuFundInfo.SuspendLayout()
        CType(Me.cmbPoolID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtuFundName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcMargin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCurrency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtuFundCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcTrusteeRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcMgtRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.DvpUFund, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pRsOrderBanner
        '
        Me.pRsOrderBanner.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.pRsOrderBanner.Controls.Add(Me.LbSubTitle)
        Me.pRsOrderBanner.Controls.Add(Me.LbTitle)
        Me.pRsOrderBanner.Controls.Add(Me.PictureBox1)
        Me.pRsOrderBanner.Dock = System.Windows.Forms.DockStyle.Top
        Me.pRsOrderBanner.Location = New System.Drawing.Point(0, 0)
        Me.pRsOrderBanner.Margin = New System.Windows.Forms.Padding(0)
        Me.pRsOrderBanner.Name = "pRsOrderBanner"
        Me.pRsOrderBanner.Size = New System.Drawing.Size(622, 51)
        Me.pRsOrderBanner.TabIndex = 48
        '
        'LbSubTitle
        '
        Me.LbSubTitle.AutoSize = True
        Me.LbSubTitle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LbSubTitle.ForeColor = System.Drawing.Color.White
        Me.LbSubTitle.Location = New System.Drawing.Point(236, 27)
        Me.LbSubTitle.Name = "LbSubTitle"
        Me.LbSubTitle.Size = New System.Drawing.Size(68, 16)
        Me.LbSubTitle.TabIndex = 1
        Me.LbSubTitle.Text = "LbSubTitle"
        '
        'LbTitle
        '
        Me.LbTitle.AutoSize = True
        Me.LbTitle.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LbTitle.ForeColor = System.Drawing.Color.White
        Me.LbTitle.Location = New System.Drawing.Point(233, 8)
        Me.LbTitle.Name = "LbTitle"
        Me.LbTitle.Size = New System.Drawing.Size(66, 19)
        Me.LbTitle.TabIndex = 0
        Me.LbTitle.Text = "LbTitle"
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Image = Global.ObreRo.My.Resources.Resources.Fendaren_Logo
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(245, 51)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'gcuFundInfo
        '
        Me.gcuFundInfo.Controls.Add(Me.lblPoolID)
        Me.gcuFundInfo.Controls.Add(Me.cmbPoolID)
        Me.gcuFundInfo.Controls.Add(Me.txtuFundName)
        Me.gcuFundInfo.Controls.Add(Me.CalcMargin)
        Me.gcuFundInfo.Controls.Add(Me.lblMargin)
        Me.gcuFundInfo.Controls.Add(Me.chkActive)
        Me.gcuFundInfo.Controls.Add(Me.cmbCurrency)
        Me.gcuFundInfo.Controls.Add(Me.txtuFundCode)
        Me.gcuFundInfo.Controls.Add(Me.CalcTrusteeRate)
        Me.gcuFundInfo.Controls.Add(Me.CalcMgtRate)
        Me.gcuFundInfo.Controls.Add(Me.lblTrusteeFeeRate)
        Me.gcuFundInfo.Controls.Add(Me.lblMngtFeeRate)
        Me.gcuFundInfo.Controls.Add(Me.lbluFundCurrency)
        Me.gcuFundInfo.Controls.Add(Me.lbluFundName)
        Me.gcuFundInfo.Controls.Add(Me.lbluFundCode)
        Me.gcuFundInfo.Controls.Add(Me.PanelControl1)
        Me.gcuFundInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcuFundInfo.Location = New System.Drawing.Point(0, 51)
        Me.gcuFundInfo.Name = "gcuFundInfo"
        Me.gcuFundInfo.Size = New System.Drawing.Size(622, 354)
        Me.gcuFundInfo.TabIndex = 12
        Me.gcuFundInfo.Text = "gcuFundInfo"
        '
        'lblPoolID
        '
        Me.lblPoolID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPoolID.Location = New System.Drawing.Point(29, 236)
        Me.lblPoolID.Name = "lblPoolID"
        Me.lblPoolID.Size = New System.Drawing.Size(41, 13)
        Me.lblPoolID.TabIndex = 6
        Me.lblPoolID.Text = "lblPoolID"
        '
        'cmbPoolID
        '
        Me.cmbPoolID.Location = New System.Drawing.Point(180, 233)
        Me.cmbPoolID.Name = "cmbPoolID"
        Me.cmbPoolID.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbPoolID.Properties.Appearance.Options.UseBackColor = True
        Me.cmbPoolID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbPoolID.Properties.DropDownRows = 8
        Me.cmbPoolID.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbPoolID.Properties.HotTrackItems = False
        Me.cmbPoolID.Properties.NullText = ""
        Me.cmbPoolID.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbPoolID.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbPoolID.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbPoolID.Size = New System.Drawing.Size(150, 20)
        Me.cmbPoolID.TabIndex = 7
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "Please Enter Pool ID"
        Me.DvpUFund.SetValidationRule(Me.cmbPoolID, ConditionValidationRule1)
        '
        'txtuFundName
        '
        Me.txtuFundName.Location = New System.Drawing.Point(179, 71)
        Me.txtuFundName.Name = "txtuFundName"
        Me.txtuFundName.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtuFundName.Properties.Appearance.Options.UseBackColor = True
        Me.txtuFundName.Size = New System.Drawing.Size(414, 20)
        Me.txtuFundName.TabIndex = 2
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "please Enter a Value"
        Me.DvpUFund.SetValidationRule(Me.txtuFundName, ConditionValidationRule2)
        '
        'CalcMargin
        '
        Me.CalcMargin.Location = New System.Drawing.Point(180, 198)
        Me.CalcMargin.Name = "CalcMargin"
        Me.CalcMargin.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CalcMargin.Properties.Appearance.Options.UseBackColor = True
        Me.CalcMargin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcMargin.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcMargin.Size = New System.Drawing.Size(150, 20)
        Me.CalcMargin.TabIndex = 6
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "Please Enter uFund's Margin"
        Me.DvpUFund.SetValidationRule(Me.CalcMargin, ConditionValidationRule3)
        '
        'lblMargin
        '
        Me.lblMargin.Location = New System.Drawing.Point(29, 201)
        Me.lblMargin.Name = "lblMargin"
        Me.lblMargin.Size = New System.Drawing.Size(42, 13)
        Me.lblMargin.TabIndex = 6
        Me.lblMargin.Text = "lblMargin"
        '
        'chkActive
        '
        Me.chkActive.Location = New System.Drawing.Point(438, 40)
        Me.chkActive.Name = "chkActive"
        Me.chkActive.Properties.Caption = "chkActive"
        Me.chkActive.Size = New System.Drawing.Size(155, 19)
        Me.chkActive.TabIndex = 8
        '
        'cmbCurrency
        '
        Me.cmbCurrency.Location = New System.Drawing.Point(180, 101)
        Me.cmbCurrency.Name = "cmbCurrency"
        Me.cmbCurrency.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbCurrency.Properties.Appearance.Options.UseBackColor = True
        Me.cmbCurrency.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbCurrency.Properties.DropDownRows = 8
        Me.cmbCurrency.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbCurrency.Properties.HotTrackItems = False
        Me.cmbCurrency.Properties.NullText = ""
        Me.cmbCurrency.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbCurrency.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbCurrency.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbCurrency.Size = New System.Drawing.Size(149, 20)
        Me.cmbCurrency.TabIndex = 3
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "Please Enter uFund's Currency"
        Me.DvpUFund.SetValidationRule(Me.cmbCurrency, ConditionValidationRule4)
        '
        'txtuFundCode
        '
        Me.txtuFundCode.Location = New System.Drawing.Point(180, 39)
        Me.txtuFundCode.Name = "txtuFundCode"
        Me.txtuFundCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtuFundCode.Properties.Appearance.Options.UseBackColor = True
        Me.txtuFundCode.Properties.MaxLength = 15
        Me.txtuFundCode.Size = New System.Drawing.Size(150, 20)
        Me.txtuFundCode.TabIndex = 1
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "Please Enter uFund Code"
        Me.DvpUFund.SetValidationRule(Me.txtuFundCode, ConditionValidationRule5)
        '
        'CalcTrusteeRate
        '
        Me.CalcTrusteeRate.Location = New System.Drawing.Point(180, 166)
        Me.CalcTrusteeRate.Name = "CalcTrusteeRate"
        Me.CalcTrusteeRate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CalcTrusteeRate.Properties.Appearance.Options.UseBackColor = True
        Me.CalcTrusteeRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcTrusteeRate.Properties.DisplayFormat.FormatString = "##0.00%;(##0.00%);0.00%"
        Me.CalcTrusteeRate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcTrusteeRate.Size = New System.Drawing.Size(150, 20)
        Me.CalcTrusteeRate.TabIndex = 5
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "Please Enter uFund's Trustee Fee Rate"
        Me.DvpUFund.SetValidationRule(Me.CalcTrusteeRate, ConditionValidationRule6)
        '
        'CalcMgtRate
        '
        Me.CalcMgtRate.Location = New System.Drawing.Point(179, 135)
        Me.CalcMgtRate.Name = "CalcMgtRate"
        Me.CalcMgtRate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CalcMgtRate.Properties.Appearance.Options.UseBackColor = True
        Me.CalcMgtRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcMgtRate.Properties.DisplayFormat.FormatString = "##0.00%;(##0.00%);0.00%"
        Me.CalcMgtRate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcMgtRate.Size = New System.Drawing.Size(150, 20)
        Me.CalcMgtRate.TabIndex = 4
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "Please Enter uFund's Management Fee Rate"
        Me.DvpUFund.SetValidationRule(Me.CalcMgtRate, ConditionValidationRule7)
        '
        'lblTrusteeFeeRate
        '
        Me.lblTrusteeFeeRate.Location = New System.Drawing.Point(29, 169)
        Me.lblTrusteeFeeRate.Name = "lblTrusteeFeeRate"
        Me.lblTrusteeFeeRate.Size = New System.Drawing.Size(88, 13)
        Me.lblTrusteeFeeRate.TabIndex = 5
        Me.lblTrusteeFeeRate.Text = "lblTrusteeFeeRate"
        '
        'lblMngtFeeRate
        '
        Me.lblMngtFeeRate.Location = New System.Drawing.Point(29, 138)
        Me.lblMngtFeeRate.Name = "lblMngtFeeRate"
        Me.lblMngtFeeRate.Size = New System.Drawing.Size(75, 13)
        Me.lblMngtFeeRate.TabIndex = 4
        Me.lblMngtFeeRate.Text = "lblMngtFeeRate"
        '
        'lbluFundCurrency
        '
        Me.lbluFundCurrency.Location = New System.Drawing.Point(29, 108)
        Me.lbluFundCurrency.Name = "lbluFundCurrency"
        Me.lbluFundCurrency.Size = New System.Drawing.Size(84, 13)
        Me.lbluFundCurrency.TabIndex = 3
        Me.lbluFundCurrency.Text = "lbluFundCurrency"
        '
        'lbluFundName
        '
        Me.lbluFundName.Location = New System.Drawing.Point(27, 78)
        Me.lbluFundName.Name = "lbluFundName"
        Me.lbluFundName.Size = New System.Drawing.Size(67, 13)
        Me.lbluFundName.TabIndex = 2
        Me.lbluFundName.Text = "lbluFundName"
        '
        'lbluFundCode
        '
        Me.lbluFundCode.Location = New System.Drawing.Point(27, 46)
        Me.lbluFundCode.Name = "lbluFundCode"
        Me.lbluFundCode.Size = New System.Drawing.Size(65, 13)
        Me.lbluFundCode.TabIndex = 1
        Me.lbluFundCode.Text = "lbluFundCode"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnSave)
        Me.PanelControl1.Controls.Add(Me.BtnCancel)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(2, 286)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(618, 66)
        Me.PanelControl1.TabIndex = 11
        '
        'btnSave
        '
        Me.btnSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSave.Image = Global.ObreRo.My.Resources.Resources.Fendaren_Save
        Me.btnSave.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnSave.Location = New System.Drawing.Point(416, 2)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(100, 62)
        Me.btnSave.TabIndex = 9
        Me.btnSave.Text = "btnSave"
        '
        'BtnCancel
        '
        Me.BtnCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.BtnCancel.Image = Global.ObreRo.My.Resources.Resources.Fendaren_Cancel
        Me.BtnCancel.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnCancel.Location = New System.Drawing.Point(516, 2)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(100, 62)
        Me.BtnCancel.TabIndex = 10
        Me.BtnCancel.Text = "BtnCancel"
        '
        'DvpUFund
        '
        Me.DvpUFund.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'FormACuFundCalsavo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(622, 405)
        Me.Controls.Add(Me.gcuFundInfo)
        Me.Controls.Add(Me.pRsOrderBanner)
        Me.Name = "FormACuFundCalsavo"
        Me.Text = "FormACuFundCalsavo"
        Me.pRsOrderBanner.ResumeLayout(False)
        Me.pRsOrderBanner.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcuFundInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcuFundInfo.ResumeLayout(False)
        Me.gcuFundInfo.PerformLayout()
        CType(Me.cmbPoolID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtuFundName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcMargin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCurrency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtuFundCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcTrusteeRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcMgtRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.DvpUFund, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pRsOrderBanner As Panel
    Friend WithEvents LbSubTitle As Label
    Friend WithEvents LbTitle As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents gcuFundInfo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lbluFundCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblTrusteeFeeRate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMngtFeeRate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbluFundCurrency As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbluFundName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CalcTrusteeRate As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents CalcMgtRate As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtuFundCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkActive As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmbCurrency As FendarenControls.FendarenLookUpEdit
    Friend WithEvents CalcMargin As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblMargin As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DvpUFund As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents txtuFundName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbPoolID As FendarenControls.FendarenLookUpEdit
    Friend WithEvents lblPoolID As DevExpress.XtraEditors.LabelControl
End Class
