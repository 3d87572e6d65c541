Partial Class FormFundWizard
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim ConditionValidationRule9 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormFundWizard))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule36 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule6 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule7 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule10 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule11 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule8 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule12 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule35 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule13 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule37 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule38 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.CmbMirrorFund.Properties.Appearance.Options.UseBackColor = True
        Me.CmbMirrorFund.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbMirrorFund.Properties.DropDownRows = 8
        Me.CmbMirrorFund.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbMirrorFund.Properties.HotTrackItems = False
        Me.CmbMirrorFund.Properties.MaxLength = 15
        Me.CmbMirrorFund.Properties.NullText = ""
        Me.CmbMirrorFund.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbMirrorFund.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbMirrorFund.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbMirrorFund.Size = New System.Drawing.Size(175, 22)
        Me.CmbMirrorFund.TabIndex = 17
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.CmbMirrorFund, ConditionValidationRule9)
        '
        'LabelMirrorFund
        '
        Me.LabelMirrorFund.AutoSize = True
        Me.LabelMirrorFund.BackColor = System.Drawing.Color.Transparent
        Me.LabelMirrorFund.Location = New System.Drawing.Point(14, 527)
        Me.LabelMirrorFund.Name = "LabelMirrorFund"
        Me.LabelMirrorFund.Size = New System.Drawing.Size(105, 17)
        Me.LabelMirrorFund.TabIndex = 1086
        Me.LabelMirrorFund.Text = "LabelMirrorFund"
        '
        'btnImpRatio
        '
        Me.btnImpRatio.ImageOptions.Image = CType(resources.GetObject("btnImpRatio.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImpRatio.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnImpRatio.Location = New System.Drawing.Point(185, 644)
        Me.btnImpRatio.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnImpRatio.Name = "btnImpRatio"
        Me.btnImpRatio.Size = New System.Drawing.Size(145, 44)
        Me.btnImpRatio.TabIndex = 20
        Me.btnImpRatio.Text = "btnImpRatio"
        '
        'LblIncPurificationFlag
        '
        Me.LblIncPurificationFlag.AutoSize = True
        Me.LblIncPurificationFlag.BackColor = System.Drawing.Color.Transparent
        Me.LblIncPurificationFlag.Location = New System.Drawing.Point(15, 587)
        Me.LblIncPurificationFlag.Name = "LblIncPurificationFlag"
        Me.LblIncPurificationFlag.Size = New System.Drawing.Size(134, 17)
        Me.LblIncPurificationFlag.TabIndex = 1085
        Me.LblIncPurificationFlag.Text = "LblIncPurificationFlag"
        '
        'CmbIncPurificationFlag
        '
        Me.CmbIncPurificationFlag.Location = New System.Drawing.Point(185, 584)
        Me.CmbIncPurificationFlag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbIncPurificationFlag.Name = "CmbIncPurificationFlag"
        Me.CmbIncPurificationFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbIncPurificationFlag.Properties.Appearance.Options.UseBackColor = True
        Me.CmbIncPurificationFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CmbIncPurificationFlag.Properties.Items.AddRange(New Object() {"No", "Yes"})
        Me.CmbIncPurificationFlag.Size = New System.Drawing.Size(175, 22)
        Me.CmbIncPurificationFlag.TabIndex = 19
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.CmbIncPurificationFlag, ConditionValidationRule1)
        '
        'LblManagementFee
        '
        Me.LblManagementFee.AutoSize = True
        Me.LblManagementFee.BackColor = System.Drawing.Color.Transparent
        Me.LblManagementFee.Location = New System.Drawing.Point(390, 497)
        Me.LblManagementFee.Name = "LblManagementFee"
        Me.LblManagementFee.Size = New System.Drawing.Size(125, 17)
        Me.LblManagementFee.TabIndex = 1079
        Me.LblManagementFee.Text = "LblManagementFee"
        '
        'CmbManagementFee
        '
        Me.CmbManagementFee.Location = New System.Drawing.Point(549, 494)
        Me.CmbManagementFee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbManagementFee.Name = "CmbManagementFee"
        Me.CmbManagementFee.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbManagementFee.Properties.Appearance.Options.UseBackColor = True
        Me.CmbManagementFee.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbManagementFee.Properties.DropDownRows = 8
        Me.CmbManagementFee.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbManagementFee.Properties.HotTrackItems = False
        Me.CmbManagementFee.Properties.MaxLength = 19
        Me.CmbManagementFee.Properties.NullText = ""
        Me.CmbManagementFee.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbManagementFee.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbManagementFee.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbManagementFee.Size = New System.Drawing.Size(175, 22)
        Me.CmbManagementFee.TabIndex = 37
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.CmbManagementFee, ConditionValidationRule2)
        '
        'LblModelCode
        '
        Me.LblModelCode.AutoSize = True
        Me.LblModelCode.BackColor = System.Drawing.Color.Transparent
        Me.LblModelCode.Location = New System.Drawing.Point(390, 467)
        Me.LblModelCode.Name = "LblModelCode"
        Me.LblModelCode.Size = New System.Drawing.Size(92, 17)
        Me.LblModelCode.TabIndex = 1078
        Me.LblModelCode.Text = "LblModelCode"
        '
        'txtModalCode
        '
        Me.txtModalCode.Location = New System.Drawing.Point(549, 464)
        Me.txtModalCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtModalCode.Name = "txtModalCode"
        Me.txtModalCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtModalCode.Properties.Appearance.Options.UseBackColor = True
        Me.txtModalCode.Properties.MaxLength = 20
        Me.txtModalCode.Size = New System.Drawing.Size(175, 22)
        Me.txtModalCode.TabIndex = 36
        '
        'LblInvType
        '
        Me.LblInvType.AutoSize = True
        Me.LblInvType.BackColor = System.Drawing.Color.Transparent
        Me.LblInvType.Location = New System.Drawing.Point(390, 410)
        Me.LblInvType.Name = "LblInvType"
        Me.LblInvType.Size = New System.Drawing.Size(76, 17)
        Me.LblInvType.TabIndex = 1077
        Me.LblInvType.Text = "LblInvType"
        '
        'CmbInvType
        '
        Me.CmbInvType.Location = New System.Drawing.Point(549, 406)
        Me.CmbInvType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbInvType.Name = "CmbInvType"
        Me.CmbInvType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbInvType.Properties.Appearance.Options.UseBackColor = True
        Me.CmbInvType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbInvType.Properties.DropDownRows = 8
        Me.CmbInvType.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbInvType.Properties.HotTrackItems = False
        Me.CmbInvType.Properties.MaxLength = 10
        Me.CmbInvType.Properties.NullText = ""
        Me.CmbInvType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbInvType.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbInvType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbInvType.Size = New System.Drawing.Size(175, 22)
        Me.CmbInvType.TabIndex = 34
        ConditionValidationRule36.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule36.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.CmbInvType, ConditionValidationRule36)
        '
        'CmbShadow
        '
        Me.CmbShadow.Location = New System.Drawing.Point(185, 494)
        Me.CmbShadow.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbShadow.Name = "CmbShadow"
        Me.CmbShadow.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbShadow.Properties.Appearance.Options.UseBackColor = True
        Me.CmbShadow.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CmbShadow.Properties.Items.AddRange(New Object() {"0-Non Shadow", "1-Currency Shadow", "2-Underlying Shadow"})
        Me.CmbShadow.Size = New System.Drawing.Size(175, 22)
        Me.CmbShadow.TabIndex = 16
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_2.SetValidationRule(Me.CmbShadow, ConditionValidationRule5)
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.CmbShadow, ConditionValidationRule6)
        '
        'LabelShadow
        '
        Me.LabelShadow.AutoSize = True
        Me.LabelShadow.BackColor = System.Drawing.Color.Transparent
        Me.LabelShadow.Location = New System.Drawing.Point(14, 499)
        Me.LabelShadow.Name = "LabelShadow"
        Me.LabelShadow.Size = New System.Drawing.Size(88, 17)
        Me.LabelShadow.TabIndex = 1076
        Me.LabelShadow.Text = "LabelShadow"
        '
        'CmbFundStrategy
        '
        Me.CmbFundStrategy.Location = New System.Drawing.Point(185, 466)
        Me.CmbFundStrategy.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbFundStrategy.Name = "CmbFundStrategy"
        Me.CmbFundStrategy.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbFundStrategy.Properties.Appearance.Options.UseBackColor = True
        Me.CmbFundStrategy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbFundStrategy.Properties.DropDownRows = 8
        Me.CmbFundStrategy.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbFundStrategy.Properties.HotTrackItems = False
        Me.CmbFundStrategy.Properties.MaxLength = 50
        Me.CmbFundStrategy.Properties.NullText = ""
        Me.CmbFundStrategy.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbFundStrategy.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbFundStrategy.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbFundStrategy.Size = New System.Drawing.Size(175, 22)
        Me.CmbFundStrategy.TabIndex = 15
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.CmbFundStrategy, ConditionValidationRule7)
        '
        'LblFundStrategy
        '
        Me.LblFundStrategy.AutoSize = True
        Me.LblFundStrategy.BackColor = System.Drawing.Color.Transparent
        Me.LblFundStrategy.Location = New System.Drawing.Point(14, 469)
        Me.LblFundStrategy.Name = "LblFundStrategy"
        Me.LblFundStrategy.Size = New System.Drawing.Size(109, 17)
        Me.LblFundStrategy.TabIndex = 1075
        Me.LblFundStrategy.Text = "LblFundStrategy"
        '
        'LblFundGLPrefixMap
        '
        Me.LblFundGLPrefixMap.AutoSize = True
        Me.LblFundGLPrefixMap.BackColor = System.Drawing.Color.Transparent
        Me.LblFundGLPrefixMap.Location = New System.Drawing.Point(390, 439)
        Me.LblFundGLPrefixMap.Name = "LblFundGLPrefixMap"
        Me.LblFundGLPrefixMap.Size = New System.Drawing.Size(131, 17)
        Me.LblFundGLPrefixMap.TabIndex = 1074
        Me.LblFundGLPrefixMap.Text = "LblFundGLPrefixMap"
        '
        'txtFundGLPrefixMap
        '
        Me.txtFundGLPrefixMap.Location = New System.Drawing.Point(549, 436)
        Me.txtFundGLPrefixMap.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFundGLPrefixMap.Name = "txtFundGLPrefixMap"
        Me.txtFundGLPrefixMap.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtFundGLPrefixMap.Properties.Appearance.Options.UseBackColor = True
        Me.txtFundGLPrefixMap.Properties.MaxLength = 20
        Me.txtFundGLPrefixMap.Size = New System.Drawing.Size(175, 22)
        Me.txtFundGLPrefixMap.TabIndex = 35
        '
        'txtADINumber
        '
        Me.txtADINumber.Location = New System.Drawing.Point(185, 436)
        Me.txtADINumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtADINumber.Name = "txtADINumber"
        Me.txtADINumber.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtADINumber.Properties.Appearance.Options.UseBackColor = True
        Me.txtADINumber.Properties.MaxLength = 20
        Me.txtADINumber.Size = New System.Drawing.Size(175, 22)
        Me.txtADINumber.TabIndex = 14
        '
        'CmbADI
        '
        Me.CmbADI.Location = New System.Drawing.Point(185, 409)
        Me.CmbADI.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbADI.Name = "CmbADI"
        Me.CmbADI.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CmbADI.Properties.Appearance.Options.UseBackColor = True
        Me.CmbADI.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbADI.Properties.DropDownRows = 8
        Me.CmbADI.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbADI.Properties.HotTrackItems = False
        Me.CmbADI.Properties.MaxLength = 20
        Me.CmbADI.Properties.NullText = ""
        Me.CmbADI.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbADI.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbADI.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbADI.Size = New System.Drawing.Size(175, 22)
        Me.CmbADI.TabIndex = 13
        '
        'LblADINumber
        '
        Me.LblADINumber.AutoSize = True
        Me.LblADINumber.BackColor = System.Drawing.Color.Transparent
        Me.LblADINumber.Location = New System.Drawing.Point(14, 439)
        Me.LblADINumber.Name = "LblADINumber"
        Me.LblADINumber.Size = New System.Drawing.Size(96, 17)
        Me.LblADINumber.TabIndex = 1073
        Me.LblADINumber.Text = "LblADINumber"
        '
        'LblADI
        '
        Me.LblADI.AutoSize = True
        Me.LblADI.BackColor = System.Drawing.Color.Transparent
        Me.LblADI.Location = New System.Drawing.Point(14, 412)
        Me.LblADI.Name = "LblADI"
        Me.LblADI.Size = New System.Drawing.Size(47, 17)
        Me.LblADI.TabIndex = 1072
        Me.LblADI.Text = "LblADI"
        '
        'lblEqtInvType
        '
        Me.lblEqtInvType.AutoSize = True
        Me.lblEqtInvType.BackColor = System.Drawing.Color.Transparent
        Me.lblEqtInvType.Location = New System.Drawing.Point(390, 378)
        Me.lblEqtInvType.Name = "lblEqtInvType"
        Me.lblEqtInvType.Size = New System.Drawing.Size(92, 17)
        Me.lblEqtInvType.TabIndex = 1063
        Me.lblEqtInvType.Text = "lblEqtInvType"
        '
        'CmbEqtInvType
        '
        Me.CmbEqtInvType.Location = New System.Drawing.Point(549, 375)
        Me.CmbEqtInvType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbEqtInvType.Name = "CmbEqtInvType"
        Me.CmbEqtInvType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEqtInvType.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEqtInvType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbEqtInvType.Properties.DropDownRows = 8
        Me.CmbEqtInvType.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbEqtInvType.Properties.HotTrackItems = False
        Me.CmbEqtInvType.Properties.MaxLength = 10
        Me.CmbEqtInvType.Properties.NullText = ""
        Me.CmbEqtInvType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbEqtInvType.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbEqtInvType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbEqtInvType.Size = New System.Drawing.Size(175, 22)
        Me.CmbEqtInvType.TabIndex = 33
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule10.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.CmbEqtInvType, ConditionValidationRule10)
        '
        'lblBndInvType
        '
        Me.lblBndInvType.AutoSize = True
        Me.lblBndInvType.BackColor = System.Drawing.Color.Transparent
        Me.lblBndInvType.Location = New System.Drawing.Point(390, 346)
        Me.lblBndInvType.Name = "lblBndInvType"
        Me.lblBndInvType.Size = New System.Drawing.Size(95, 17)
        Me.lblBndInvType.TabIndex = 1062
        Me.lblBndInvType.Text = "lblBndInvType"
        '
        'CmbBndInvType
        '
        Me.CmbBndInvType.Location = New System.Drawing.Point(549, 343)
        Me.CmbBndInvType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbBndInvType.Name = "CmbBndInvType"
        Me.CmbBndInvType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbBndInvType.Properties.Appearance.Options.UseBackColor = True
        Me.CmbBndInvType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbBndInvType.Properties.DropDownRows = 8
        Me.CmbBndInvType.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbBndInvType.Properties.HotTrackItems = False
        Me.CmbBndInvType.Properties.MaxLength = 10
        Me.CmbBndInvType.Properties.NullText = ""
        Me.CmbBndInvType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbBndInvType.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbBndInvType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbBndInvType.Size = New System.Drawing.Size(175, 22)
        Me.CmbBndInvType.TabIndex = 32
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule11.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.CmbBndInvType, ConditionValidationRule11)
        '
        'LblFundType
        '
        Me.LblFundType.AutoSize = True
        Me.LblFundType.BackColor = System.Drawing.Color.Transparent
        Me.LblFundType.Location = New System.Drawing.Point(390, 284)
        Me.LblFundType.Name = "LblFundType"
        Me.LblFundType.Size = New System.Drawing.Size(87, 17)
        Me.LblFundType.TabIndex = 1061
        Me.LblFundType.Text = "LblFundType"
        '
        'CmbFundType
        '
        Me.CmbFundType.Location = New System.Drawing.Point(549, 281)
        Me.CmbFundType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbFundType.Name = "CmbFundType"
        Me.CmbFundType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbFundType.Properties.Appearance.Options.UseBackColor = True
        Me.CmbFundType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbFundType.Properties.DropDownRows = 8
        Me.CmbFundType.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbFundType.Properties.HotTrackItems = False
        Me.CmbFundType.Properties.NullText = ""
        Me.CmbFundType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbFundType.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbFundType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbFundType.Size = New System.Drawing.Size(175, 22)
        Me.CmbFundType.TabIndex = 31
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.CmbFundType, ConditionValidationRule8)
        '
        'CmbFundCDSAccount
        '
        Me.CmbFundCDSAccount.Location = New System.Drawing.Point(549, 252)
        Me.CmbFundCDSAccount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbFundCDSAccount.Name = "CmbFundCDSAccount"
        Me.CmbFundCDSAccount.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbFundCDSAccount.Properties.Appearance.Options.UseBackColor = True
        Me.CmbFundCDSAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbFundCDSAccount.Properties.DropDownRows = 8
        Me.CmbFundCDSAccount.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbFundCDSAccount.Properties.HotTrackItems = False
        Me.CmbFundCDSAccount.Properties.MaxLength = 19
        Me.CmbFundCDSAccount.Properties.NullText = ""
        Me.CmbFundCDSAccount.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbFundCDSAccount.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbFundCDSAccount.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbFundCDSAccount.Size = New System.Drawing.Size(175, 22)
        Me.CmbFundCDSAccount.TabIndex = 30
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.CmbFundCDSAccount, ConditionValidationRule3)
        '
        'CmbFundCustodian
        '
        Me.CmbFundCustodian.Location = New System.Drawing.Point(185, 614)
        Me.CmbFundCustodian.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbFundCustodian.Name = "CmbFundCustodian"
        Me.CmbFundCustodian.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbFundCustodian.Properties.Appearance.Options.UseBackColor = True
        Me.CmbFundCustodian.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbFundCustodian.Properties.DropDownRows = 8
        Me.CmbFundCustodian.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbFundCustodian.Properties.HotTrackItems = False
        Me.CmbFundCustodian.Properties.MaxLength = 20
        Me.CmbFundCustodian.Properties.NullText = ""
        Me.CmbFundCustodian.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbFundCustodian.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbFundCustodian.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbFundCustodian.Size = New System.Drawing.Size(175, 22)
        Me.CmbFundCustodian.TabIndex = 29
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.CmbFundCustodian, ConditionValidationRule4)
        '
        'CmbFundManager
        '
        Me.CmbFundManager.Location = New System.Drawing.Point(185, 379)
        Me.CmbFundManager.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbFundManager.Name = "CmbFundManager"
        Me.CmbFundManager.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbFundManager.Properties.Appearance.Options.UseBackColor = True
        Me.CmbFundManager.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbFundManager.Properties.DropDownRows = 8
        Me.CmbFundManager.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbFundManager.Properties.HotTrackItems = False
        Me.CmbFundManager.Properties.MaxLength = 15
        Me.CmbFundManager.Properties.NullText = ""
        Me.CmbFundManager.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbFundManager.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbFundManager.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbFundManager.Size = New System.Drawing.Size(175, 22)
        Me.CmbFundManager.TabIndex = 12
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.CmbFundManager, ConditionValidationRule12)
        '
        'CmbForignLiquidityCurrency
        '
        Me.CmbForignLiquidityCurrency.Location = New System.Drawing.Point(185, 347)
        Me.CmbForignLiquidityCurrency.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbForignLiquidityCurrency.Name = "CmbForignLiquidityCurrency"
        Me.CmbForignLiquidityCurrency.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbForignLiquidityCurrency.Properties.Appearance.Options.UseBackColor = True
        Me.CmbForignLiquidityCurrency.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbForignLiquidityCurrency.Properties.DropDownRows = 8
        Me.CmbForignLiquidityCurrency.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbForignLiquidityCurrency.Properties.HotTrackItems = False
        Me.CmbForignLiquidityCurrency.Properties.MaxLength = 3
        Me.CmbForignLiquidityCurrency.Properties.NullText = ""
        Me.CmbForignLiquidityCurrency.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbForignLiquidityCurrency.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbForignLiquidityCurrency.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbForignLiquidityCurrency.Size = New System.Drawing.Size(175, 22)
        Me.CmbForignLiquidityCurrency.TabIndex = 11
        ConditionValidationRule35.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule35.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.CmbForignLiquidityCurrency, ConditionValidationRule35)
        '
        'CmbPaymentEntityFor
        '
        Me.CmbPaymentEntityFor.Location = New System.Drawing.Point(185, 315)
        Me.CmbPaymentEntityFor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbPaymentEntityFor.Name = "CmbPaymentEntityFor"
        Me.CmbPaymentEntityFor.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbPaymentEntityFor.Properties.Appearance.Options.UseBackColor = True
        Me.CmbPaymentEntityFor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbPaymentEntityFor.Properties.DropDownRows = 8
        Me.CmbPaymentEntityFor.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbPaymentEntityFor.Properties.HotTrackItems = False
        Me.CmbPaymentEntityFor.Properties.MaxLength = 20
        Me.CmbPaymentEntityFor.Properties.NullText = ""
        Me.CmbPaymentEntityFor.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbPaymentEntityFor.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbPaymentEntityFor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbPaymentEntityFor.Size = New System.Drawing.Size(175, 22)
        Me.CmbPaymentEntityFor.TabIndex = 10
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule13.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.CmbPaymentEntityFor, ConditionValidationRule13)
        '
        'CmbPaymentEntityLoc
        '
        Me.CmbPaymentEntityLoc.Location = New System.Drawing.Point(185, 284)
        Me.CmbPaymentEntityLoc.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbPaymentEntityLoc.Name = "CmbPaymentEntityLoc"
        Me.CmbPaymentEntityLoc.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbPaymentEntityLoc.Properties.Appearance.Options.UseBackColor = True
        Me.CmbPaymentEntityLoc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbPaymentEntityLoc.Properties.DropDownRows = 8
        Me.CmbPaymentEntityLoc.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbPaymentEntityLoc.Properties.HotTrackItems = False
        Me.CmbPaymentEntityLoc.Properties.MaxLength = 20
        Me.CmbPaymentEntityLoc.Properties.NullText = ""
        Me.CmbPaymentEntityLoc.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbPaymentEntityLoc.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbPaymentEntityLoc.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbPaymentEntityLoc.Size = New System.Drawing.Size(175, 22)
        Me.CmbPaymentEntityLoc.TabIndex = 9
        ConditionValidationRule37.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule37.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.CmbPaymentEntityLoc, ConditionValidationRule37)
        '
        'CmbCompanyID
        '
        Me.CmbCompanyID.Location = New System.Drawing.Point(185, 252)
        Me.CmbCompanyID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbCompanyID.Name = "CmbCompanyID"
        Me.CmbCompanyID.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCompanyID.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCompanyID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbCompanyID.Properties.DropDownRows = 8
        Me.CmbCompanyID.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbCompanyID.Properties.HotTrackItems = False
        Me.CmbCompanyID.Properties.MaxLength = 5
        Me.CmbCompanyID.Properties.NullText = ""
        Me.CmbCompanyID.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbCompanyID.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbCompanyID.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCompanyID.Size = New System.Drawing.Size(175, 22)
        Me.CmbCompanyID.TabIndex = 8
        ConditionValidationRule38.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule38.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.CmbCompanyID, ConditionValidationRule38)
        '
        'LblFundCDSAccount
        '
        Me.LblFundCDSAccount.AutoSize = True
        Me.LblFundCDSAccount.BackColor = System.Drawing.Color.Transparent
        Me.LblFundCDSAccount.Location = New System.Drawing.Point(390, 255)
        Me.LblFundCDSAccount.Name = "LblFundCDSAccount"
        Me.LblFundCDSAccount.Size = New System.Drawing.Size(134, 17)
        Me.LblFundCDSAccount.TabIndex = 1058
        Me.LblFundCDSAccount.Text = "LblFundCDSAccount"
        '
        'LblFundCustodian
        '
        Me.LblFundCustodian.AutoSize = True
        Me.LblFundCustodian.BackColor = System.Drawing.Color.Transparent
        Me.LblFundCustodian.Location = New System.Drawing.Point(14, 617)
        Me.LblFundCustodian.Name = "LblFundCustodian"
        Me.LblFundCustodian.Size = New System.Drawing.Size(117, 17)
        Me.LblFundCustodian.TabIndex = 1059
        Me.LblFundCustodian.Text = "LblFundCustodian"
        '
        'LblFundManager
        '
        Me.LblFundManager.AutoSize = True
        Me.LblFundManager.BackColor = System.Drawing.Color.Transparent
        Me.LblFundManager.Location = New System.Drawing.Point(14, 382)
        Me.LblFundManager.Name = "LblFundManager"
        Me.LblFundManager.Size = New System.Drawing.Size(108, 17)
        Me.LblFundManager.TabIndex = 1055
        Me.LblFundManager.Text = "LblFundManager"
        '
        'LblForeignLiqCurrency
        '
        Me.LblForeignLiqCurrency.AutoSize = True
        Me.LblForeignLiqCurrency.BackColor = System.Drawing.Color.Transparent
        Me.LblForeignLiqCurrency.Location = New System.Drawing.Point(14, 350)
        Me.LblForeignLiqCurrency.Name = "LblForeignLiqCurrency"
        Me.LblForeignLiqCurrency.Size = New System.Drawing.Size(144, 17)
        Me.LblForeignLiqCurrency.TabIndex = 1056
        Me.LblForeignLiqCurrency.Text = "LblForeignLiqCurrency"
        '
        'LblForeignPaymentEntity
        '
        Me.LblForeignPaymentEntity.AutoSize = True
        Me.LblForeignPaymentEntity.BackColor = System.Drawing.Color.Transparent
        Me.LblForeignPaymentEntity.Location = New System.Drawing.Point(14, 318)
        Me.LblForeignPaymentEntity.Name = "LblForeignPaymentEntity"
        Me.LblForeignPaymentEntity.Size = New System.Drawing.Size(161, 17)
        Me.LblForeignPaymentEntity.TabIndex = 1060
        Me.LblForeignPaymentEntity.Text = "LblForeignPaymentEntity"
        '
        'LblLocalPaymentEntity
        '
        Me.LblLocalPaymentEntity.AutoSize = True
        Me.LblLocalPaymentEntity.BackColor = System.Drawing.Color.Transparent
        Me.LblLocalPaymentEntity.Location = New System.Drawing.Point(14, 286)
        Me.LblLocalPaymentEntity.Name = "LblLocalPaymentEntity"
        Me.LblLocalPaymentEntity.Size = New System.Drawing.Size(147, 17)
        Me.LblLocalPaymentEntity.TabIndex = 1054
        Me.LblLocalPaymentEntity.Text = "LblLocalPaymentEntity"
        '
        'LblCompanyId
        '
        Me.LblCompanyId.AutoSize = True
        Me.LblCompanyId.BackColor = System.Drawing.Color.Transparent
        Me.LblCompanyId.Location = New System.Drawing.Point(14, 255)
        Me.LblCompanyId.Name = "LblCompanyId"
        Me.LblCompanyId.Size = New System.Drawing.Size(97, 17)
        Me.LblCompanyId.TabIndex = 1057
        Me.LblCompanyId.Text = "LblCompanyId"
        '
        'txtFundCode
        '
        Me.txtFundCode.Location = New System.Drawing.Point(185, 25)
        Me.txtFundCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFundCode.Name = "txtFundCode"
    End Sub

End Class
