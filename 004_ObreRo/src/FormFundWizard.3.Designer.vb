Partial Class FormFundWizard
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule6 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule7 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule8 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule9 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule10 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule11 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule12 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule13 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule14 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule15 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule16 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule17 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()

        CType(Me.txtFundCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFundName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFundDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDeclaration.SuspendLayout()
        CType(Me.ChkSkipLimit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkRollEOY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkMonitorFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkPayOtherFee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkPayManagementFee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkMGSCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkDeclareInactive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageCashParameters.SuspendLayout()
        Me.grpCashParameter.SuspendLayout()
        CType(Me.CboCshAccVal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.CmbSMFIslamic.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbLimitGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbPlaceFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaxTenor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCreditLimit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt31DayLimit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt7DayLimit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrintCashFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()

        Me.PageOptional.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.GrpCharges.SuspendLayout()
        CType(Me.GrpCounterParty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpCounterParty.SuspendLayout()
        CType(Me.txtKWSPCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWebsite.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtFundCode
        '
        Me.txtFundCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtFundCode.Properties.Appearance.Options.UseBackColor = True
        Me.txtFundCode.Properties.MaxLength = 15
        Me.txtFundCode.Size = New System.Drawing.Size(175, 22)
        Me.txtFundCode.TabIndex = 1
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.txtFundCode, ConditionValidationRule1)
        '
        'txtFundName
        '
        Me.txtFundName.Location = New System.Drawing.Point(185, 57)
        Me.txtFundName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFundName.Name = "txtFundName"
        Me.txtFundName.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtFundName.Properties.Appearance.Options.UseBackColor = True
        Me.txtFundName.Properties.MaxLength = 50
        Me.txtFundName.Size = New System.Drawing.Size(292, 22)
        Me.txtFundName.TabIndex = 2
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.txtFundName, ConditionValidationRule2)
        '
        'txtFundDescription
        '
        Me.txtFundDescription.Location = New System.Drawing.Point(185, 89)
        Me.txtFundDescription.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFundDescription.Name = "txtFundDescription"
        Me.txtFundDescription.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtFundDescription.Properties.Appearance.Options.UseBackColor = True
        Me.txtFundDescription.Size = New System.Drawing.Size(292, 22)
        Me.txtFundDescription.TabIndex = 3
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.txtFundDescription, ConditionValidationRule3)
        '
        'lblPrefixCheck
        '
        Me.lblPrefixCheck.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblPrefixCheck.Appearance.Image = Global.ObreRo.My.Resources.Resources.Fendaren_Indicator_Yes
        Me.lblPrefixCheck.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPrefixCheck.Appearance.Options.UseForeColor = True
        Me.lblPrefixCheck.Appearance.Options.UseImage = True
        Me.lblPrefixCheck.Appearance.Options.UseImageAlign = True
        Me.lblPrefixCheck.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.lblPrefixCheck.Location = New System.Drawing.Point(322, 122)
        Me.lblPrefixCheck.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblPrefixCheck.Name = "lblPrefixCheck"
        Me.lblPrefixCheck.Size = New System.Drawing.Size(22, 16)
        Me.lblPrefixCheck.TabIndex = 1043
        Me.lblPrefixCheck.Text = "-"
        Me.lblPrefixCheck.Visible = False
        '
        'txtFundGLPrefix
        '
        Me.txtFundGLPrefix.Location = New System.Drawing.Point(185, 121)
        Me.txtFundGLPrefix.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFundGLPrefix.Name = "txtFundGLPrefix"
        Me.txtFundGLPrefix.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtFundGLPrefix.Properties.Appearance.Options.UseBackColor = True
        Me.txtFundGLPrefix.Properties.MaxLength = 6
        Me.txtFundGLPrefix.Size = New System.Drawing.Size(118, 22)
        Me.txtFundGLPrefix.TabIndex = 4
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.txtFundGLPrefix, ConditionValidationRule4)
        '
        'txtFundSortingIndex
        '
        Me.txtFundSortingIndex.Location = New System.Drawing.Point(185, 153)
        Me.txtFundSortingIndex.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFundSortingIndex.Name = "txtFundSortingIndex"
        Me.txtFundSortingIndex.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtFundSortingIndex.Properties.Appearance.Options.UseBackColor = True
        Me.txtFundSortingIndex.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtFundSortingIndex.Properties.MaxLength = 15
        Me.txtFundSortingIndex.Size = New System.Drawing.Size(175, 22)
        Me.txtFundSortingIndex.TabIndex = 5
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.txtFundSortingIndex, ConditionValidationRule5)
        '
        'cmbFundCountry
        '
        Me.cmbFundCountry.Location = New System.Drawing.Point(185, 218)
        Me.cmbFundCountry.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbFundCountry.Name = "cmbFundCountry"
        Me.cmbFundCountry.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFundCountry.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFundCountry.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbFundCountry.Properties.DropDownRows = 8
        Me.cmbFundCountry.Properties.ExportMode = CType(1, DevExpress.XtraEditors.Repository.ExportMode)
        Me.cmbFundCountry.Properties.HotTrackItems = False
        Me.cmbFundCountry.Properties.MaxLength = 2
        Me.cmbFundCountry.Properties.NullText = ""
        Me.cmbFundCountry.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbFundCountry.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbFundCountry.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFundCountry.Size = New System.Drawing.Size(175, 22)
        Me.cmbFundCountry.TabIndex = 7
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"

        Me.dvpPageFundInfo_1.SetValidationRule(Me.cmbFundCountry, ConditionValidationRule6)
        '
        'LblFundCountry
        '
        Me.LblFundCountry.AutoSize = True
        Me.LblFundCountry.BackColor = System.Drawing.Color.Transparent
        Me.LblFundCountry.Location = New System.Drawing.Point(14, 222)
        Me.LblFundCountry.Name = "LblFundCountry"
        Me.LblFundCountry.Size = New System.Drawing.Size(107, 17)
        Me.LblFundCountry.TabIndex = 1042
        Me.LblFundCountry.Text = "LblFundCountry"
        '
        'CmbCurCode
        '
        Me.CmbCurCode.Location = New System.Drawing.Point(185, 185)
        Me.CmbCurCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbCurCode.Name = "CmbCurCode"
        Me.CmbCurCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCurCode.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCurCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(CType(4, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.CmbCurCode.Properties.DropDownRows = 8
        Me.CmbCurCode.Properties.ExportMode = CType(1, DevExpress.XtraEditors.Repository.ExportMode)
        Me.CmbCurCode.Properties.HotTrackItems = False
        Me.CmbCurCode.Properties.MaxLength = 3
        Me.CmbCurCode.Properties.NullText = ""
        Me.CmbCurCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbCurCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbCurCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCurCode.Size = New System.Drawing.Size(175, 22)
        Me.CmbCurCode.TabIndex = 6
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.CmbCurCode, ConditionValidationRule7)
        '
        'grpDeclaration
        '
        Me.grpDeclaration.Controls.Add(Me.ChkSkipLimit)
        Me.grpDeclaration.Controls.Add(Me.ChkRollEOY)
        Me.grpDeclaration.Controls.Add(Me.ChkMonitorFlag)
        Me.grpDeclaration.Controls.Add(Me.ChkPayOtherFee)
        Me.grpDeclaration.Controls.Add(Me.ChkPayManagementFee)
        Me.grpDeclaration.Controls.Add(Me.ChkMGSCash)
        Me.grpDeclaration.Controls.Add(Me.ChkDeclareInactive)
        Me.grpDeclaration.Location = New System.Drawing.Point(495, 7)
        Me.grpDeclaration.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpDeclaration.Name = "grpDeclaration"
        Me.grpDeclaration.Size = New System.Drawing.Size(230, 234)
        Me.grpDeclaration.TabIndex = 21
        Me.grpDeclaration.Text = "grpDeclaration"
        '
        'ChkSkipLimit
        '
        Me.ChkSkipLimit.Location = New System.Drawing.Point(14, 199)
        Me.ChkSkipLimit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ChkSkipLimit.Name = "ChkSkipLimit"
        Me.ChkSkipLimit.Properties.Caption = "ChkSkipLimit"
        Me.ChkSkipLimit.Size = New System.Drawing.Size(282, 21)
        Me.ChkSkipLimit.TabIndex = 28
        '
        'ChkRollEOY
        '
        Me.ChkRollEOY.EditValue = True
        Me.ChkRollEOY.Location = New System.Drawing.Point(14, 171)
        Me.ChkRollEOY.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ChkRollEOY.Name = "ChkRollEOY"
        Me.ChkRollEOY.Properties.Caption = "ChkRollEOY"
        Me.ChkRollEOY.Size = New System.Drawing.Size(282, 21)
        Me.ChkRollEOY.TabIndex = 27
        '
        'ChkMonitorFlag
        '
        Me.ChkMonitorFlag.EditValue = True
        Me.ChkMonitorFlag.Location = New System.Drawing.Point(14, 143)
        Me.ChkMonitorFlag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ChkMonitorFlag.Name = "ChkMonitorFlag"
        Me.ChkMonitorFlag.Properties.Caption = "ChkMonitorFlag"
        Me.ChkMonitorFlag.Size = New System.Drawing.Size(282, 21)
        Me.ChkMonitorFlag.TabIndex = 26
        '
        'ChkPayOtherFee
        '
        Me.ChkPayOtherFee.Location = New System.Drawing.Point(14, 114)
        Me.ChkPayOtherFee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ChkPayOtherFee.Name = "ChkPayOtherFee"
        Me.ChkPayOtherFee.Properties.Caption = "ChkPayOtherFee"
        Me.ChkPayOtherFee.Size = New System.Drawing.Size(282, 21)
        Me.ChkPayOtherFee.TabIndex = 25
        '
        'ChkPayManagementFee
        '
        Me.ChkPayManagementFee.Location = New System.Drawing.Point(14, 86)
        Me.ChkPayManagementFee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ChkPayManagementFee.Name = "ChkPayManagementFee"
        Me.ChkPayManagementFee.Properties.Caption = "ChkPayManagementFee"
        Me.ChkPayManagementFee.Size = New System.Drawing.Size(282, 21)
        Me.ChkPayManagementFee.TabIndex = 24
        '
        'ChkMGSCash
        '
        Me.ChkMGSCash.Location = New System.Drawing.Point(14, 58)
        Me.ChkMGSCash.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ChkMGSCash.Name = "ChkMGSCash"
        Me.ChkMGSCash.Properties.Caption = "ChkMGSCash"
        Me.ChkMGSCash.Size = New System.Drawing.Size(282, 21)
        Me.ChkMGSCash.TabIndex = 23
        '
        'ChkDeclareInactive
        '
        Me.ChkDeclareInactive.Location = New System.Drawing.Point(14, 30)
        Me.ChkDeclareInactive.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ChkDeclareInactive.Name = "ChkDeclareInactive"
        Me.ChkDeclareInactive.Properties.Caption = "ChkDeclareInactive"
        Me.ChkDeclareInactive.Size = New System.Drawing.Size(282, 21)
        Me.ChkDeclareInactive.TabIndex = 22
        '
        'LblFundCurrency
        '
        Me.LblFundCurrency.AutoSize = True
        Me.LblFundCurrency.BackColor = System.Drawing.Color.Transparent
        Me.LblFundCurrency.Location = New System.Drawing.Point(14, 190)
        Me.LblFundCurrency.Name = "LblFundCurrency"
        Me.LblFundCurrency.Size = New System.Drawing.Size(113, 17)
        Me.LblFundCurrency.TabIndex = 1039
        Me.LblFundCurrency.Text = "LblFundCurrency"
        '
        'LblFundSortIndex
        '
        Me.LblFundSortIndex.AutoSize = True
        Me.LblFundSortIndex.BackColor = System.Drawing.Color.Transparent
        Me.LblFundSortIndex.Location = New System.Drawing.Point(14, 158)
        Me.LblFundSortIndex.Name = "LblFundSortIndex"
        Me.LblFundSortIndex.Size = New System.Drawing.Size(117, 17)
        Me.LblFundSortIndex.TabIndex = 1040
        Me.LblFundSortIndex.Text = "LblFundSortIndex"
        '
        'LblFundGLPrefix
        '
        Me.LblFundGLPrefix.AutoSize = True
        Me.LblFundGLPrefix.BackColor = System.Drawing.Color.Transparent
        Me.LblFundGLPrefix.Location = New System.Drawing.Point(14, 126)
        Me.LblFundGLPrefix.Name = "LblFundGLPrefix"
        Me.LblFundGLPrefix.Size = New System.Drawing.Size(106, 17)
        Me.LblFundGLPrefix.TabIndex = 1036
        Me.LblFundGLPrefix.Text = "LblFundGLPrefix"
        '
        'LblFundDesc
        '
        Me.LblFundDesc.AutoSize = True
        Me.LblFundDesc.BackColor = System.Drawing.Color.Transparent
        Me.LblFundDesc.Location = New System.Drawing.Point(14, 94)
        Me.LblFundDesc.Name = "LblFundDesc"
        Me.LblFundDesc.Size = New System.Drawing.Size(86, 17)
        Me.LblFundDesc.TabIndex = 1037
        Me.LblFundDesc.Text = "LblFundDesc"
        '
        'LblFundName
        '
        Me.LblFundName.AutoSize = True
        Me.LblFundName.BackColor = System.Drawing.Color.Transparent
        Me.LblFundName.Location = New System.Drawing.Point(14, 62)
        Me.LblFundName.Name = "LblFundName"
        Me.LblFundName.Size = New System.Drawing.Size(91, 17)
        Me.LblFundName.TabIndex = 1038
        Me.LblFundName.Text = "LblFundName"
        '
        'LblFundCode
        '
        Me.LblFundCode.AutoSize = True
        Me.LblFundCode.BackColor = System.Drawing.Color.Transparent
        Me.LblFundCode.Location = New System.Drawing.Point(14, 30)
        Me.LblFundCode.Name = "LblFundCode"
        Me.LblFundCode.Size = New System.Drawing.Size(88, 17)
        Me.LblFundCode.TabIndex = 1035
        Me.LblFundCode.Text = "LblFundCode"
        '
        'PageCashParameters
        '
        Me.PageCashParameters.Controls.Add(Me.grpCashParameter)
        Me.PageCashParameters.DescriptionText = "Str_DescText"
        Me.PageCashParameters.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PageCashParameters.Name = "PageCashParameters"
        Me.PageCashParameters.Size = New System.Drawing.Size(768, 568)
        Me.PageCashParameters.Text = "PageCashParameters"
        '
        'grpCashParameter
        '
        Me.grpCashParameter.Controls.Add(Me.lblCshAccVal)
        Me.grpCashParameter.Controls.Add(Me.CboCshAccVal)
        Me.grpCashParameter.Controls.Add(Me.cmbCshFundAutoCap)
        Me.grpCashParameter.Controls.Add(Me.lblPairingFundAutoCap)
        Me.grpCashParameter.Controls.Add(Me.CmbSMFIslamic)
        Me.grpCashParameter.Controls.Add(Me.CmbLimitGroup)
        Me.grpCashParameter.Controls.Add(Me.CmbPlaceFlag)
        Me.grpCashParameter.Controls.Add(Me.txtMaxTenor)
        Me.grpCashParameter.Controls.Add(Me.txtCreditLimit)
        Me.grpCashParameter.Controls.Add(Me.txt31DayLimit)
        Me.grpCashParameter.Controls.Add(Me.txt7DayLimit)
        Me.grpCashParameter.Controls.Add(Me.txtPrintCashFlag)
        Me.grpCashParameter.Controls.Add(Me.CmbCashCPGroup)
        Me.grpCashParameter.Controls.Add(Me.LblMaxTenor)
        Me.grpCashParameter.Controls.Add(Me.LblCreditLimit)
        Me.grpCashParameter.Controls.Add(Me.Lbl31DayLimit)
        Me.grpCashParameter.Controls.Add(Me.Lbl7DayLimit)
        Me.grpCashParameter.Controls.Add(Me.LblPrintCashFlag)
        Me.grpCashParameter.Controls.Add(Me.LblSMFIslamic)
        Me.grpCashParameter.Controls.Add(Me.LblLimitGroup)
        Me.grpCashParameter.Controls.Add(Me.LblPlaceFlag)
        Me.grpCashParameter.Controls.Add(Me.LblCashCPGroup)
        Me.grpCashParameter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpCashParameter.Location = New System.Drawing.Point(0, 0)
        Me.grpCashParameter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpCashParameter.Name = "grpCashParameter"
        Me.grpCashParameter.Size = New System.Drawing.Size(768, 568)
        Me.grpCashParameter.TabIndex = 114
        Me.grpCashParameter.Text = "grpCashParameter"
        '
        'lblCshAccVal
        '
        Me.lblCshAccVal.AutoSize = True
        Me.lblCshAccVal.BackColor = System.Drawing.Color.Transparent
        Me.lblCshAccVal.Location = New System.Drawing.Point(20, 362)
        Me.lblCshAccVal.Name = "lblCshAccVal"
        Me.lblCshAccVal.Size = New System.Drawing.Size(82, 17)
        Me.lblCshAccVal.TabIndex = 115
        Me.lblCshAccVal.Text = "lblCshAccVal"
        '
        'CboCshAccVal
        '
        Me.CboCshAccVal.Location = New System.Drawing.Point(210, 357)
        Me.CboCshAccVal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CboCshAccVal.Name = "CboCshAccVal"
        Me.CboCshAccVal.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CboCshAccVal.Properties.Appearance.Options.UseBackColor = True
        Me.CboCshAccVal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboCshAccVal.Properties.Items.AddRange(New Object() {"0 - Start accrual T+1 day", "1 - Start accrual on T Day"})
        Me.CboCshAccVal.Size = New System.Drawing.Size(175, 22)
        Me.CboCshAccVal.TabIndex = 114
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.dvpPageCashParameters.SetValidationRule(Me.CboCshAccVal, ConditionValidationRule8)
        '
        'cmbCshFundAutoCap
        '
        Me.cmbCshFundAutoCap.Location = New System.Drawing.Point(210, 327)
        Me.cmbCshFundAutoCap.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbCshFundAutoCap.Name = "cmbCshFundAutoCap"
        Me.cmbCshFundAutoCap.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbCshFundAutoCap.Properties.Appearance.Options.UseBackColor = True
        Me.cmbCshFundAutoCap.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(CType(-10, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cmbCshFundAutoCap.Properties.DropDownRows = 8
        Me.cmbCshFundAutoCap.Properties.ExportMode = CType(1, DevExpress.XtraEditors.Repository.ExportMode)
        Me.cmbCshFundAutoCap.Properties.HotTrackItems = False
        Me.cmbCshFundAutoCap.Properties.MaxLength = 20
        Me.cmbCshFundAutoCap.Properties.NullText = ""
        Me.cmbCshFundAutoCap.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbCshFundAutoCap.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbCshFundAutoCap.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbCshFundAutoCap.Size = New System.Drawing.Size(175, 22)
        Me.cmbCshFundAutoCap.TabIndex = 57
        '
        'lblPairingFundAutoCap
        '
        Me.lblPairingFundAutoCap.AutoSize = True
        Me.lblPairingFundAutoCap.BackColor = System.Drawing.Color.Transparent
        Me.lblPairingFundAutoCap.Location = New System.Drawing.Point(20, 331)
        Me.lblPairingFundAutoCap.Name = "lblPairingFundAutoCap"
        Me.lblPairingFundAutoCap.Size = New System.Drawing.Size(144, 17)
        Me.lblPairingFundAutoCap.TabIndex = 58
        Me.lblPairingFundAutoCap.Text = "lblPairingFundAutoCap"
        '
        'CmbSMFIslamic
        '
        Me.CmbSMFIslamic.Location = New System.Drawing.Point(210, 295)
        Me.CmbSMFIslamic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbSMFIslamic.Name = "CmbSMFIslamic"
        Me.CmbSMFIslamic.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbSMFIslamic.Properties.Appearance.Options.UseBackColor = True
        Me.CmbSMFIslamic.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbSMFIslamic.Properties.Items.AddRange(New Object() {"No", "Yes"})
        Me.CmbSMFIslamic.Size = New System.Drawing.Size(175, 22)
        Me.CmbSMFIslamic.TabIndex = 8
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.dvpPageCashParameters.SetValidationRule(Me.CmbSMFIslamic, ConditionValidationRule9)
        '
        'CmbLimitGroup
        '
        Me.CmbLimitGroup.Location = New System.Drawing.Point(210, 263)
        Me.CmbLimitGroup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbLimitGroup.Name = "CmbLimitGroup"
        Me.CmbLimitGroup.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbLimitGroup.Properties.Appearance.Options.UseBackColor = True
        Me.CmbLimitGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbLimitGroup.Properties.Items.AddRange(New Object() {"0 - Not Group For Limit", "1 - Group For Limit"})
        Me.CmbLimitGroup.Size = New System.Drawing.Size(175, 22)
        Me.CmbLimitGroup.TabIndex = 7
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule10.ErrorText = "This value is not valid"
        Me.dvpPageCashParameters.SetValidationRule(Me.CmbLimitGroup, ConditionValidationRule10)
        '
        'CmbPlaceFlag
        '
        Me.CmbPlaceFlag.Location = New System.Drawing.Point(210, 231)
        Me.CmbPlaceFlag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbPlaceFlag.Name = "CmbPlaceFlag"
        Me.CmbPlaceFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbPlaceFlag.Properties.Appearance.Options.UseBackColor = True
        Me.CmbPlaceFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbPlaceFlag.Properties.Items.AddRange(New Object() {"0 - N/A", "1 - Place Sheet", "2 - Place2 Sheet", "3 - Place UT Sheet", "4 - External Managed Sheet"})
        Me.CmbPlaceFlag.Size = New System.Drawing.Size(175, 22)
        Me.CmbPlaceFlag.TabIndex = 6
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule11.ErrorText = "This value is not valid"
        Me.dvpPageCashParameters.SetValidationRule(Me.CmbPlaceFlag, ConditionValidationRule11)
        '
        'txtMaxTenor
        '
        Me.txtMaxTenor.EditValue = "0"
        Me.txtMaxTenor.Location = New System.Drawing.Point(210, 199)
        Me.txtMaxTenor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtMaxTenor.Name = "txtMaxTenor"
        Me.txtMaxTenor.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtMaxTenor.Properties.Appearance.Options.UseBackColor = True
        Me.txtMaxTenor.Properties.MaxLength = 15
        Me.txtMaxTenor.Size = New System.Drawing.Size(175, 22)
        Me.txtMaxTenor.TabIndex = 5
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "This value is not valid"
        Me.dvpPageCashParameters.SetValidationRule(Me.txtMaxTenor, ConditionValidationRule12)
        '
        'txtCreditLimit
        '
        Me.txtCreditLimit.EditValue = "0"
        Me.txtCreditLimit.Location = New System.Drawing.Point(210, 167)
        Me.txtCreditLimit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCreditLimit.Name = "txtCreditLimit"
        Me.txtCreditLimit.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCreditLimit.Properties.Appearance.Options.UseBackColor = True
        Me.txtCreditLimit.Properties.MaxLength = 15
        Me.txtCreditLimit.Size = New System.Drawing.Size(175, 22)
        Me.txtCreditLimit.TabIndex = 4
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule13.ErrorText = "This value is not valid"
        Me.dvpPageCashParameters.SetValidationRule(Me.txtCreditLimit, ConditionValidationRule13)
        '
        'txt31DayLimit
        '
        Me.txt31DayLimit.EditValue = "0"
        Me.txt31DayLimit.Location = New System.Drawing.Point(210, 135)
        Me.txt31DayLimit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt31DayLimit.Name = "txt31DayLimit"
        Me.txt31DayLimit.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txt31DayLimit.Properties.Appearance.Options.UseBackColor = True
        Me.txt31DayLimit.Properties.MaxLength = 15
        Me.txt31DayLimit.Size = New System.Drawing.Size(175, 22)
        Me.txt31DayLimit.TabIndex = 3
        ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule14.ErrorText = "This value is not valid"
        Me.dvpPageCashParameters.SetValidationRule(Me.txt31DayLimit, ConditionValidationRule14)
        '
        'txt7DayLimit
        '
        Me.txt7DayLimit.EditValue = "0"
        Me.txt7DayLimit.Location = New System.Drawing.Point(210, 103)
        Me.txt7DayLimit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt7DayLimit.Name = "txt7DayLimit"
        Me.txt7DayLimit.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txt7DayLimit.Properties.Appearance.Options.UseBackColor = True
        Me.txt7DayLimit.Properties.MaxLength = 15
        Me.txt7DayLimit.Size = New System.Drawing.Size(175, 22)
        Me.txt7DayLimit.TabIndex = 2
        ConditionValidationRule15.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule15.ErrorText = "This value is not valid"
        Me.dvpPageCashParameters.SetValidationRule(Me.txt7DayLimit, ConditionValidationRule15)
        '
        'txtPrintCashFlag
        '
        Me.txtPrintCashFlag.EditValue = "0"
        Me.txtPrintCashFlag.Location = New System.Drawing.Point(210, 71)
        Me.txtPrintCashFlag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPrintCashFlag.Name = "txtPrintCashFlag"
        Me.txtPrintCashFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtPrintCashFlag.Properties.Appearance.Options.UseBackColor = True
        Me.txtPrintCashFlag.Properties.MaxLength = 15
        Me.txtPrintCashFlag.Size = New System.Drawing.Size(175, 22)
        Me.txtPrintCashFlag.TabIndex = 1
        ConditionValidationRule16.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule16.ErrorText = "This value is not valid"
        Me.dvpPageCashParameters.SetValidationRule(Me.txtPrintCashFlag, ConditionValidationRule16)
        '
        'CmbCashCPGroup
        '
        Me.CmbCashCPGroup.Location = New System.Drawing.Point(210, 39)
        Me.CmbCashCPGroup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbCashCPGroup.Name = "CmbCashCPGroup"
        Me.CmbCashCPGroup.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCashCPGroup.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCashCPGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(CType(4, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.CmbCashCPGroup.Properties.DropDownRows = 8
        Me.CmbCashCPGroup.Properties.ExportMode = CType(1, DevExpress.XtraEditors.Repository.ExportMode)
        Me.CmbCashCPGroup.Properties.HotTrackItems = False
        Me.CmbCashCPGroup.Properties.MaxLength = 15
        Me.CmbCashCPGroup.Properties.NullText = ""
        Me.CmbCashCPGroup.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbCashCPGroup.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbCashCPGroup.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCashCPGroup.Size = New System.Drawing.Size(175, 22)
        Me.CmbCashCPGroup.TabIndex = 0
        ConditionValidationRule17.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule17.ErrorText = "This value is not valid"
        Me.dvpPageCashParameters.SetValidationRule(Me.CmbCashCPGroup, ConditionValidationRule17)
        '
        'LblMaxTenor
        '
        Me.LblMaxTenor.AutoSize = True
        Me.LblMaxTenor.BackColor = System.Drawing.Color.Transparent
        Me.LblMaxTenor.Location = New System.Drawing.Point(20, 203)
        Me.LblMaxTenor.Name = "LblMaxTenor"
        Me.LblMaxTenor.Size = New System.Drawing.Size(86, 17)
        Me.LblMaxTenor.TabIndex = 45
        Me.LblMaxTenor.Text = "LblMaxTenor"
        '
        'LblCreditLimit
        '
        Me.LblCreditLimit.AutoSize = True
        Me.LblCreditLimit.BackColor = System.Drawing.Color.Transparent
        Me.LblCreditLimit.Location = New System.Drawing.Point(20, 171)
        Me.LblCreditLimit.Name = "LblCreditLimit"
        Me.LblCreditLimit.Size = New System.Drawing.Size(89, 17)
        Me.LblCreditLimit.TabIndex = 42
        Me.LblCreditLimit.Text = "LblCreditLimit"
        '
        'Lbl31DayLimit
        '
        Me.Lbl31DayLimit.AutoSize = True
        Me.Lbl31DayLimit.BackColor = System.Drawing.Color.Transparent
        Me.Lbl31DayLimit.Location = New System.Drawing.Point(20, 139)
        Me.Lbl31DayLimit.Name = "Lbl31DayLimit"
        Me.Lbl31DayLimit.Size = New System.Drawing.Size(94, 17)
        Me.Lbl31DayLimit.TabIndex = 43
        Me.Lbl31DayLimit.Text = "Lbl31DayLimit"
        '
        'Lbl7DayLimit
        '
        Me.Lbl7DayLimit.AutoSize = True
        Me.Lbl7DayLimit.BackColor = System.Drawing.Color.Transparent
        Me.Lbl7DayLimit.Location = New System.Drawing.Point(20, 107)
        Me.Lbl7DayLimit.Name = "Lbl7DayLimit"
        Me.Lbl7DayLimit.Size = New System.Drawing.Size(86, 17)
        Me.Lbl7DayLimit.TabIndex = 44
        Me.Lbl7DayLimit.Text = "Lbl7DayLimit"
        '
        'LblPrintCashFlag
        '
        Me.LblPrintCashFlag.AutoSize = True
        Me.LblPrintCashFlag.BackColor = System.Drawing.Color.Transparent
        Me.LblPrintCashFlag.Location = New System.Drawing.Point(20, 75)
        Me.LblPrintCashFlag.Name = "LblPrintCashFlag"
        Me.LblPrintCashFlag.Size = New System.Drawing.Size(107, 17)
        Me.LblPrintCashFlag.TabIndex = 46
        Me.LblPrintCashFlag.Text = "LblPrintCashFlag"
        '
        'LblSMFIslamic
        '
        Me.LblSMFIslamic.AutoSize = True
        Me.LblSMFIslamic.BackColor = System.Drawing.Color.Transparent
        Me.LblSMFIslamic.Location = New System.Drawing.Point(20, 299)
        Me.LblSMFIslamic.Name = "LblSMFIslamic"
        Me.LblSMFIslamic.Size = New System.Drawing.Size(90, 17)
        Me.LblSMFIslamic.TabIndex = 56
        Me.LblSMFIslamic.Text = "LblSMFIslamic"
        '
        'LblLimitGroup
        '
        Me.LblLimitGroup.AutoSize = True
        Me.LblLimitGroup.BackColor = System.Drawing.Color.Transparent
        Me.LblLimitGroup.Location = New System.Drawing.Point(20, 267)
        Me.LblLimitGroup.Name = "LblLimitGroup"
        Me.LblLimitGroup.Size = New System.Drawing.Size(91, 17)
        Me.LblLimitGroup.TabIndex = 55
        Me.LblLimitGroup.Text = "LblLimitGroup"
        '
        'LblPlaceFlag
        '
        Me.LblPlaceFlag.AutoSize = True
        Me.LblPlaceFlag.BackColor = System.Drawing.Color.Transparent
        Me.LblPlaceFlag.Location = New System.Drawing.Point(20, 235)
        Me.LblPlaceFlag.Name = "LblPlaceFlag"
        Me.LblPlaceFlag.Size = New System.Drawing.Size(80, 17)
        Me.LblPlaceFlag.TabIndex = 53
        Me.LblPlaceFlag.Text = "LblPlaceFlag"
        '
        'LblCashCPGroup
        '
        Me.LblCashCPGroup.AutoSize = True
        Me.LblCashCPGroup.BackColor = System.Drawing.Color.Transparent
        Me.LblCashCPGroup.Location = New System.Drawing.Point(20, 43)
        Me.LblCashCPGroup.Name = "LblCashCPGroup"
        Me.LblCashCPGroup.Size = New System.Drawing.Size(110, 17)
        Me.LblCashCPGroup.TabIndex = 54
        Me.LblCashCPGroup.Text = "LblCashCPGroup"
        '
        'WelcomeWizardPage
        '
        Me.WelcomeWizardPage.IntroductionText = "Str_IntroText"
        Me.WelcomeWizardPage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.WelcomeWizardPage.Name = "WelcomeWizardPage"
        Me.WelcomeWizardPage.ProceedText = "Str_ProceedText"
        Me.WelcomeWizardPage.Size = New System.Drawing.Size(583, 582)
        Me.WelcomeWizardPage.Text = "WelcomeWizardPage"
        '
        'PageOptional
        '
        Me.PageOptional.Controls.Add(Me.FlowLayoutPanel1)
        Me.PageOptional.DescriptionText = "Str_DescText"
        Me.PageOptional.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PageOptional.Name = "PageOptional"
        Me.PageOptional.Size = New System.Drawing.Size(768, 568)
        Me.PageOptional.Text = "PageOptional"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel1.Controls.Add(Me.GrpCharges)
        Me.FlowLayoutPanel1.Controls.Add(Me.GrpCounterParty)
        Me.FlowLayoutPanel1.Controls.Add(Me.GrpConfidentialInfo)
        Me.FlowLayoutPanel1.Controls.Add(Me.GrpAgent)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(768, 568)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'GrpCharges
        '
        Me.GrpCharges.Controls.Add(Me.CmbCharges)
        Me.GrpCharges.Location = New System.Drawing.Point(3, 4)
        Me.GrpCharges.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GrpCharges.Name = "GrpCharges"
        Me.GrpCharges.Size = New System.Drawing.Size(714, 79)
        Me.GrpCharges.TabIndex = 0
        Me.GrpCharges.Text = "GrpCharges"
        '
        'CmbCharges
        '
        Me.CmbCharges.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCharges.Appearance.Options.UseBackColor = True
        Me.CmbCharges.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbCharges.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CmbCharges.Location = New System.Drawing.Point(2, 28)
        Me.CmbCharges.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.CmbCharges.Name = "CmbCharges"
        Me.CmbCharges.Size = New System.Drawing.Size(710, 49)
        Me.CmbCharges.TabIndex = 0
        '
        'GrpCounterParty
        '
        Me.GrpCounterParty.Controls.Add(Me.txtKWSPCode)
        Me.GrpCounterParty.Controls.Add(Me.txtIC)
        Me.GrpCounterParty.Controls.Add(Me.txtFax)
        Me.GrpCounterParty.Controls.Add(Me.txtTel)
        Me.GrpCounterParty.Controls.Add(Me.txtWebsite)
        Me.GrpCounterParty.Controls.Add(Me.txtEmail)
        Me.GrpCounterParty.Controls.Add(Me.txtPostalCode)
        Me.GrpCounterParty.Controls.Add(Me.CmbCity)
        Me.GrpCounterParty.Controls.Add(Me.CmbState)
        Me.GrpCounterParty.Controls.Add(Me.CmbCountry)
        Me.GrpCounterParty.Controls.Add(Me.txtAddress)
        Me.GrpCounterParty.Controls.Add(Me.txtContactPerson)
        Me.GrpCounterParty.Controls.Add(Me.LblKWSPCode)
        Me.GrpCounterParty.Controls.Add(Me.LblContactPerson)
        Me.GrpCounterParty.Controls.Add(Me.LblAddress)
        Me.GrpCounterParty.Controls.Add(Me.LblICNumber)
        Me.GrpCounterParty.Controls.Add(Me.LblCity)
        Me.GrpCounterParty.Controls.Add(Me.LblFax)
        Me.GrpCounterParty.Controls.Add(Me.LblPostalCode)
        Me.GrpCounterParty.Controls.Add(Me.LblTel)
        Me.GrpCounterParty.Controls.Add(Me.LblState)
        Me.GrpCounterParty.Controls.Add(Me.LblWebsite)
        Me.GrpCounterParty.Controls.Add(Me.LblCountry)
        Me.GrpCounterParty.Controls.Add(Me.LblEmail)
        Me.GrpCounterParty.Location = New System.Drawing.Point(3, 91)
        Me.GrpCounterParty.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GrpCounterParty.Name = "GrpCounterParty"
        Me.GrpCounterParty.Size = New System.Drawing.Size(714, 228)
        Me.GrpCounterParty.TabIndex = 0
        Me.GrpCounterParty.Text = "GrpCounterParty"
        Me.GrpCounterParty.Visible = False
        '
        'txtKWSPCode
        '
        Me.txtKWSPCode.Location = New System.Drawing.Point(499, 193)
        Me.txtKWSPCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtKWSPCode.Name = "txtKWSPCode"
        Me.txtKWSPCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtKWSPCode.Properties.Appearance.Options.UseBackColor = True
        Me.txtKWSPCode.Properties.MaxLength = 50
        Me.txtKWSPCode.Size = New System.Drawing.Size(175, 22)
        Me.txtKWSPCode.TabIndex = 12
        '
        'txtIC
        '
        Me.txtIC.Location = New System.Drawing.Point(499, 161)
        Me.txtIC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtIC.Name = "txtIC"
        Me.txtIC.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtIC.Properties.Appearance.Options.UseBackColor = True
        Me.txtIC.Properties.MaxLength = 15
        Me.txtIC.Size = New System.Drawing.Size(175, 22)
        Me.txtIC.TabIndex = 11
        '
        'txtFax
        '
        Me.txtFax.Location = New System.Drawing.Point(499, 129)
        Me.txtFax.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtFax.Properties.Appearance.Options.UseBackColor = True
        Me.txtFax.Properties.MaxLength = 150
        Me.txtFax.Size = New System.Drawing.Size(175, 22)
        Me.txtFax.TabIndex = 10
        '
        'txtTel
        '
        Me.txtTel.Location = New System.Drawing.Point(499, 97)
        Me.txtTel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtTel.Properties.Appearance.Options.UseBackColor = True
        Me.txtTel.Properties.MaxLength = 150
        Me.txtTel.Size = New System.Drawing.Size(175, 22)
        Me.txtTel.TabIndex = 9
        '
        'txtWebsite
        '
        Me.txtWebsite.Location = New System.Drawing.Point(499, 65)
        Me.txtWebsite.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtWebsite.Name = "txtWebsite"
        Me.txtWebsite.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtWebsite.Properties.Appearance.Options.UseBackColor = True
        Me.txtWebsite.Properties.MaxLength = 150
        Me.txtWebsite.TabIndex = 8
    End Sub
End Class
