Partial Class FormStockWizard
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim ConditionValidationRule13 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule14 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule15 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule16 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule17 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule18 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule19 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule20 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule21 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule22 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule23 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule24 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule25 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule26 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule27 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule28 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule29 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule30 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule31 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        lblBndComplianceAssetClass.TabIndex = 81
        lblBndComplianceAssetClass.Text = "lblBndComplianceAssetClass"
        CmbBndComplianceAssetClass.Location = New System.Drawing.Point(237, 303)
        CmbBndComplianceAssetClass.Name = "CmbBndComplianceAssetClass"
        CmbBndComplianceAssetClass.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        CmbBndComplianceAssetClass.Properties.Appearance.Options.UseBackColor = True
        CmbBndComplianceAssetClass.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton, New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        CmbBndComplianceAssetClass.Properties.DropDownRows = 8
        CmbBndComplianceAssetClass.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        CmbBndComplianceAssetClass.Properties.HotTrackItems = False
        CmbBndComplianceAssetClass.Properties.NullText = ""
        CmbBndComplianceAssetClass.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        CmbBndComplianceAssetClass.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        CmbBndComplianceAssetClass.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        CmbBndComplianceAssetClass.Size = New System.Drawing.Size(150, 20)
        CmbBndComplianceAssetClass.TabIndex = 11
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule13.ErrorText = "This value is not valid"
        dvpBndMain.SetValidationRule(Me.CmbBndComplianceAssetClass, ConditionValidationRule13)
        LblBndNewCodeStatus.Appearance.ForeColor = System.Drawing.Color.Black
        LblBndNewCodeStatus.Appearance.Image = My.Resources.Resources.Fendaren_Indicator_Yes
        LblBndNewCodeStatus.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        LblBndNewCodeStatus.Appearance.Options.UseForeColor = True
        LblBndNewCodeStatus.Appearance.Options.UseImage = True
        LblBndNewCodeStatus.Appearance.Options.UseImageAlign = True
        LblBndNewCodeStatus.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        LblBndNewCodeStatus.Location = New System.Drawing.Point(393, 45)
        LblBndNewCodeStatus.Name = "LblBndNewCodeStatus"
        LblBndNewCodeStatus.Size = New System.Drawing.Size(21, 16)
        LblBndNewCodeStatus.TabIndex = 79
        LblBndNewCodeStatus.Text = "-"
        LblBndNewCodeStatus.Visible = False
        TxtBndIssuedSize.Location = New System.Drawing.Point(237, 147)
        TxtBndIssuedSize.Name = "TxtBndIssuedSize"
        TxtBndIssuedSize.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        TxtBndIssuedSize.Properties.Appearance.Options.UseBackColor = True
        TxtBndIssuedSize.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        TxtBndIssuedSize.Properties.MaxLength = 15
        TxtBndIssuedSize.Size = New System.Drawing.Size(150, 20)
        TxtBndIssuedSize.TabIndex = 5
        ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule14.ErrorText = "This value is not valid"
        dvpBndMain.SetValidationRule(Me.TxtBndIssuedSize, ConditionValidationRule14)
        lblBndDeclare.Location = New System.Drawing.Point(438, 228)
        lblBndDeclare.Name = "lblBndDeclare"
        lblBndDeclare.Size = New System.Drawing.Size(64, 13)
        lblBndDeclare.TabIndex = 78
        lblBndDeclare.Text = "lblBndDeclare"
        CmbBndDeclare.Location = New System.Drawing.Point(565, 225)
        CmbBndDeclare.Name = "CmbBndDeclare"
        CmbBndDeclare.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        CmbBndDeclare.Properties.Appearance.Options.UseBackColor = True
        CmbBndDeclare.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CmbBndDeclare.Size = New System.Drawing.Size(125, 20)
        CmbBndDeclare.TabIndex = 16
        lblBndIDSource.Location = New System.Drawing.Point(93, 358)
        lblBndIDSource.Name = "lblBndIDSource"
        lblBndIDSource.Size = New System.Drawing.Size(72, 13)
        lblBndIDSource.TabIndex = 76
        lblBndIDSource.Text = "lblBndIDSource"
        CmbBndIDSource.Location = New System.Drawing.Point(237, 355)
        CmbBndIDSource.Name = "CmbBndIDSource"
        CmbBndIDSource.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        CmbBndIDSource.Properties.Appearance.Options.UseBackColor = True
        CmbBndIDSource.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton})
        CmbBndIDSource.Properties.DropDownRows = 8
        CmbBndIDSource.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        CmbBndIDSource.Properties.HotTrackItems = False
        CmbBndIDSource.Properties.NullText = ""
        CmbBndIDSource.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        CmbBndIDSource.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        CmbBndIDSource.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        CmbBndIDSource.Size = New System.Drawing.Size(150, 20)
        CmbBndIDSource.TabIndex = 13
        ConditionValidationRule15.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule15.ErrorText = "This value is not valid"
        dvpBndMain.SetValidationRule(Me.CmbBndIDSource, ConditionValidationRule15)
        calBndRebatableRate.Location = New System.Drawing.Point(565, 329)
        calBndRebatableRate.Name = "calBndRebatableRate"
        calBndRebatableRate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        calBndRebatableRate.Properties.Appearance.Options.UseBackColor = True
        calBndRebatableRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        calBndRebatableRate.Size = New System.Drawing.Size(125, 20)
        calBndRebatableRate.TabIndex = 20
        ConditionValidationRule16.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule16.ErrorText = "This value is not valid"
        dvpBndMain.SetValidationRule(Me.calBndRebatableRate, ConditionValidationRule16)
        lblBndRebatableRate.Location = New System.Drawing.Point(438, 332)
        lblBndRebatableRate.Name = "lblBndRebatableRate"
        lblBndRebatableRate.Size = New System.Drawing.Size(100, 13)
        lblBndRebatableRate.TabIndex = 75
        lblBndRebatableRate.Text = "lblBndRebatableRate"
        CmbBndRebatableFlag.Location = New System.Drawing.Point(565, 303)
        CmbBndRebatableFlag.Name = "CmbBndRebatableFlag"
        CmbBndRebatableFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        CmbBndRebatableFlag.Properties.Appearance.Options.UseBackColor = True
        CmbBndRebatableFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CmbBndRebatableFlag.Size = New System.Drawing.Size(125, 20)
        CmbBndRebatableFlag.TabIndex = 19
        ConditionValidationRule17.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule17.ErrorText = "This value is not valid"
        dvpBndMain.SetValidationRule(Me.CmbBndRebatableFlag, ConditionValidationRule17)
        lblBndRebatableFlag.Location = New System.Drawing.Point(438, 306)
        lblBndRebatableFlag.Name = "lblBndRebatableFlag"
        lblBndRebatableFlag.Size = New System.Drawing.Size(97, 13)
        lblBndRebatableFlag.TabIndex = 74
        lblBndRebatableFlag.Text = "lblBndRebatableFlag"
        CmbBndCountryID.Location = New System.Drawing.Point(237, 329)
        CmbBndCountryID.Name = "CmbBndCountryID"
        CmbBndCountryID.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        CmbBndCountryID.Properties.Appearance.Options.UseBackColor = True
        CmbBndCountryID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton, New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        CmbBndCountryID.Properties.DropDownRows = 8
        CmbBndCountryID.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        CmbBndCountryID.Properties.HotTrackItems = False
        CmbBndCountryID.Properties.NullText = ""
        CmbBndCountryID.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        CmbBndCountryID.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        CmbBndCountryID.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        CmbBndCountryID.Size = New System.Drawing.Size(150, 20)
        CmbBndCountryID.TabIndex = 12
        ConditionValidationRule18.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule18.ErrorText = "This value is not valid"
        dvpBndMain.SetValidationRule(Me.CmbBndCountryID, ConditionValidationRule18)
        CmbBndAssetClass.Location = New System.Drawing.Point(237, 277)
        CmbBndAssetClass.Name = "CmbBndAssetClass"
        CmbBndAssetClass.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        CmbBndAssetClass.Properties.Appearance.Options.UseBackColor = True
        CmbBndAssetClass.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton, New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        CmbBndAssetClass.Properties.DropDownRows = 8
        CmbBndAssetClass.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        CmbBndAssetClass.Properties.HotTrackItems = False
        CmbBndAssetClass.Properties.NullText = ""
        CmbBndAssetClass.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        CmbBndAssetClass.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        CmbBndAssetClass.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        CmbBndAssetClass.Size = New System.Drawing.Size(150, 20)
        CmbBndAssetClass.TabIndex = 10
        ConditionValidationRule19.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule19.ErrorText = "This value is not valid"
        dvpBndMain.SetValidationRule(Me.CmbBndAssetClass, ConditionValidationRule19)
        CmbBndCurCode.Location = New System.Drawing.Point(237, 251)
        CmbBndCurCode.Name = "CmbBndCurCode"
        CmbBndCurCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        CmbBndCurCode.Properties.Appearance.Options.UseBackColor = True
        CmbBndCurCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton, New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        CmbBndCurCode.Properties.DropDownRows = 8
        CmbBndCurCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        CmbBndCurCode.Properties.HotTrackItems = False
        CmbBndCurCode.Properties.NullText = ""
        CmbBndCurCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        CmbBndCurCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        CmbBndCurCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        CmbBndCurCode.Size = New System.Drawing.Size(150, 20)
        CmbBndCurCode.TabIndex = 9
        ConditionValidationRule20.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule20.ErrorText = "This value is not valid"
        dvpBndMain.SetValidationRule(Me.CmbBndCurCode, ConditionValidationRule20)
        CmbBndIntSector.Location = New System.Drawing.Point(237, 225)
        CmbBndIntSector.Name = "CmbBndIntSector"
        CmbBndIntSector.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        CmbBndIntSector.Properties.Appearance.Options.UseBackColor = True
        CmbBndIntSector.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton, New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        CmbBndIntSector.Properties.DropDownRows = 8
        CmbBndIntSector.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        CmbBndIntSector.Properties.HotTrackItems = False
        CmbBndIntSector.Properties.NullText = ""
        CmbBndIntSector.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        CmbBndIntSector.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        CmbBndIntSector.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        CmbBndIntSector.Size = New System.Drawing.Size(150, 20)
        CmbBndIntSector.TabIndex = 8
        ConditionValidationRule21.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule21.ErrorText = "This value is not valid"
        dvpBndMain.SetValidationRule(Me.CmbBndIntSector, ConditionValidationRule21)
        CmbBndKLSESector.Location = New System.Drawing.Point(237, 199)
        CmbBndKLSESector.Name = "CmbBndKLSESector"
        CmbBndKLSESector.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        CmbBndKLSESector.Properties.Appearance.Options.UseBackColor = True
        CmbBndKLSESector.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton, New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        CmbBndKLSESector.Properties.DropDownRows = 8
        CmbBndKLSESector.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        CmbBndKLSESector.Properties.HotTrackItems = False
        CmbBndKLSESector.Properties.NullText = ""
        CmbBndKLSESector.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        CmbBndKLSESector.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        CmbBndKLSESector.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        CmbBndKLSESector.Size = New System.Drawing.Size(150, 20)
        CmbBndKLSESector.TabIndex = 7
        ConditionValidationRule22.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule22.ErrorText = "This value is not valid"
        dvpBndMain.SetValidationRule(Me.CmbBndKLSESector, ConditionValidationRule22)
        CmbBndAccType.Location = New System.Drawing.Point(237, 173)
        CmbBndAccType.Name = "CmbBndAccType"
        CmbBndAccType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        CmbBndAccType.Properties.Appearance.Options.UseBackColor = True
        CmbBndAccType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton, New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        CmbBndAccType.Properties.DropDownRows = 8
        CmbBndAccType.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        CmbBndAccType.Properties.HotTrackItems = False
        CmbBndAccType.Properties.NullText = ""
        CmbBndAccType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        CmbBndAccType.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        CmbBndAccType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        CmbBndAccType.Size = New System.Drawing.Size(150, 20)
        CmbBndAccType.TabIndex = 6
        ConditionValidationRule23.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule23.ErrorText = "This value is not valid"
        dvpBndMain.SetValidationRule(Me.CmbBndAccType, ConditionValidationRule23)
        CmbBndIssuerCode.Location = New System.Drawing.Point(237, 121)
        CmbBndIssuerCode.Name = "CmbBndIssuerCode"
        CmbBndIssuerCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        CmbBndIssuerCode.Properties.Appearance.Options.UseBackColor = True
        CmbBndIssuerCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton, New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        CmbBndIssuerCode.Properties.DropDownRows = 8
        CmbBndIssuerCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        CmbBndIssuerCode.Properties.HotTrackItems = False
        CmbBndIssuerCode.Properties.NullText = ""
        CmbBndIssuerCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        CmbBndIssuerCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        CmbBndIssuerCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        CmbBndIssuerCode.Size = New System.Drawing.Size(150, 20)
        CmbBndIssuerCode.TabIndex = 4
        ConditionValidationRule24.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule24.ErrorText = "This value is not valid"
        dvpBndMain.SetValidationRule(Me.CmbBndIssuerCode, ConditionValidationRule24)
        CmbBndIslamicFlag.Location = New System.Drawing.Point(565, 277)
        CmbBndIslamicFlag.Name = "CmbBndIslamicFlag"
        CmbBndIslamicFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        CmbBndIslamicFlag.Properties.Appearance.Options.UseBackColor = True
        CmbBndIslamicFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CmbBndIslamicFlag.Size = New System.Drawing.Size(125, 20)
        CmbBndIslamicFlag.TabIndex = 18
        ConditionValidationRule25.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule25.ErrorText = "This value is not valid"
        dvpBndMain.SetValidationRule(Me.CmbBndIslamicFlag, ConditionValidationRule25)
        lblBndIslamic.Location = New System.Drawing.Point(438, 280)
        lblBndIslamic.Name = "lblBndIslamic"
        lblBndIslamic.Size = New System.Drawing.Size(60, 13)
        lblBndIslamic.TabIndex = 73
        lblBndIslamic.Text = "lblBndIslamic"
        lblBndListed.Location = New System.Drawing.Point(438, 254)
        lblBndListed.Name = "lblBndListed"
        lblBndListed.Size = New System.Drawing.Size(56, 13)
        lblBndListed.TabIndex = 72
        lblBndListed.Text = "lblBndListed"
        CmbBndListedTrade.Location = New System.Drawing.Point(565, 251)
        CmbBndListedTrade.Name = "CmbBndListedTrade"
        CmbBndListedTrade.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        CmbBndListedTrade.Properties.Appearance.Options.UseBackColor = True
        CmbBndListedTrade.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CmbBndListedTrade.Size = New System.Drawing.Size(125, 20)
        CmbBndListedTrade.TabIndex = 17
        ConditionValidationRule26.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule26.ErrorText = "This value is not valid"
        dvpBndMain.SetValidationRule(Me.CmbBndListedTrade, ConditionValidationRule26)
        lblBndISINCode.Location = New System.Drawing.Point(438, 202)
        lblBndISINCode.Name = "lblBndISINCode"
        lblBndISINCode.Size = New System.Drawing.Size(74, 13)
        lblBndISINCode.TabIndex = 25
        lblBndISINCode.Text = "lblBndISINCode"
        txtBndISINCode.Location = New System.Drawing.Point(565, 199)
        txtBndISINCode.Name = "txtBndISINCode"
        txtBndISINCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        txtBndISINCode.Properties.Appearance.Options.UseBackColor = True
        txtBndISINCode.Size = New System.Drawing.Size(125, 20)
        txtBndISINCode.TabIndex = 15
        lblBndCountryID.Location = New System.Drawing.Point(93, 332)
        lblBndCountryID.Name = "lblBndCountryID"
        lblBndCountryID.Size = New System.Drawing.Size(78, 13)
        lblBndCountryID.TabIndex = 21
        lblBndCountryID.Text = "lblBndCountryID"
        lblBndAssetClass.Location = New System.Drawing.Point(93, 280)
        lblBndAssetClass.Name = "lblBndAssetClass"
        lblBndAssetClass.Size = New System.Drawing.Size(80, 13)
        lblBndAssetClass.TabIndex = 19
        lblBndAssetClass.Text = "lblBndAssetClass"
        lblBndCurrCode.Location = New System.Drawing.Point(93, 254)
        lblBndCurrCode.Name = "lblBndCurrCode"
        lblBndCurrCode.Size = New System.Drawing.Size(74, 13)
        lblBndCurrCode.TabIndex = 17
        lblBndCurrCode.Text = "lblBndCurrCode"
        lblBndInternalSector.Location = New System.Drawing.Point(93, 228)
        lblBndInternalSector.Name = "lblBndInternalSector"
        lblBndInternalSector.Size = New System.Drawing.Size(97, 13)
        lblBndInternalSector.TabIndex = 15
        lblBndInternalSector.Text = "lblBndInternalSector"
        lblBndKLSESector.Location = New System.Drawing.Point(93, 202)
        lblBndKLSESector.Name = "lblBndKLSESector"
        lblBndKLSESector.Size = New System.Drawing.Size(82, 13)
        lblBndKLSESector.TabIndex = 13
        lblBndKLSESector.Text = "lblBndKLSESector"
        lblBndAccountType.Location = New System.Drawing.Point(93, 176)
        lblBndAccountType.Name = "lblBndAccountType"
        lblBndAccountType.Size = New System.Drawing.Size(91, 13)
        lblBndAccountType.TabIndex = 11
        lblBndAccountType.Text = "lblBndAccountType"
        lblBndIssuedSize.Location = New System.Drawing.Point(93, 150)
        lblBndIssuedSize.Name = "lblBndIssuedSize"
        lblBndIssuedSize.Size = New System.Drawing.Size(79, 13)
        lblBndIssuedSize.TabIndex = 9
        lblBndIssuedSize.Text = "lblBndIssuedSize"
        lblBndIssuerCode.Location = New System.Drawing.Point(93, 124)
        lblBndIssuerCode.Name = "lblBndIssuerCode"
        lblBndIssuerCode.Size = New System.Drawing.Size(83, 13)
        lblBndIssuerCode.TabIndex = 7
        lblBndIssuerCode.Text = "lblBndIssuerCode"
        lblBndDescription.Location = New System.Drawing.Point(93, 98)
        lblBndDescription.Name = "lblBndDescription"
        lblBndDescription.Size = New System.Drawing.Size(81, 13)
        lblBndDescription.TabIndex = 5
        lblBndDescription.Text = "lblBndDescription"
        txtBndDescription.Location = New System.Drawing.Point(237, 95)
        txtBndDescription.Name = "txtBndDescription"
        txtBndDescription.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        txtBndDescription.Properties.Appearance.Options.UseBackColor = True
        txtBndDescription.Size = New System.Drawing.Size(453, 20)
        txtBndDescription.TabIndex = 3
        ConditionValidationRule27.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule27.ErrorText = "This value is not valid"
        dvpBndMain.SetValidationRule(Me.txtBndDescription, ConditionValidationRule27)
        txtBndStockName.Location = New System.Drawing.Point(237, 69)
        txtBndStockName.Name = "txtBndStockName"
        txtBndStockName.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        txtBndStockName.Properties.Appearance.Options.UseBackColor = True
        txtBndStockName.Properties.MaxLength = 50
        txtBndStockName.Size = New System.Drawing.Size(453, 20)
        txtBndStockName.TabIndex = 2
        ConditionValidationRule28.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule28.ErrorText = "This value is not valid"
        dvpBndMain.SetValidationRule(Me.txtBndStockName, ConditionValidationRule28)
        lblBndStockName.Location = New System.Drawing.Point(93, 72)
        lblBndStockName.Name = "lblBndStockName"
        lblBndStockName.Size = New System.Drawing.Size(81, 13)
        lblBndStockName.TabIndex = 2
        lblBndStockName.Text = "lblBndStockName"
        txtBndStockCode.Location = New System.Drawing.Point(237, 43)
        txtBndStockCode.Name = "txtBndStockCode"
        txtBndStockCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        txtBndStockCode.Properties.Appearance.Options.UseBackColor = True
        txtBndStockCode.Properties.MaxLength = 50
        txtBndStockCode.Size = New System.Drawing.Size(150, 20)
        txtBndStockCode.TabIndex = 1
        ConditionValidationRule29.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule29.ErrorText = "This value is not valid"
        dvpBndMain.SetValidationRule(Me.txtBndStockCode, ConditionValidationRule29)
        lblBndStockCode.Location = New System.Drawing.Point(93, 46)
        lblBndStockCode.Name = "lblBndStockCode"
        lblBndStockCode.Size = New System.Drawing.Size(79, 13)
        lblBndStockCode.TabIndex = 0
        lblBndStockCode.Text = "lblBndStockCode"
        BondP2.Controls.Add(Me.gcBondP2)
        BondP2.DescriptionText = ""
        BondP2.Name = "BondP2"
        BondP2.Size = New System.Drawing.Size(795, 443)
        BondP2.Text = "BondP2Text"
        gcBondP2.Controls.Add(Me.CmbBndValMethod)
        gcBondP2.Controls.Add(Me.lblBndValMethod)
        gcBondP2.Controls.Add(Me.dtpEffectiveMaturity)
        gcBondP2.Controls.Add(Me.lblBndEffectiveMaturity)
        gcBondP2.Controls.Add(Me.CmbBndStockCycle)
        gcBondP2.Controls.Add(Me.DtpBNDIssueDt)
        gcBondP2.Controls.Add(Me.LblBNDIssueDt)
        gcBondP2.Controls.Add(Me.CmbBndTrustee)
        gcBondP2.Controls.Add(Me.CmbBndCustodian)
        gcBondP2.Controls.Add(Me.CmbBndBondType)
        gcBondP2.Controls.Add(Me.CmbBndSecuredFlag)
        gcBondP2.Controls.Add(Me.CmbBndForeignStock)
        gcBondP2.Controls.Add(Me.CmbBndSpecVal)
        gcBondP2.Controls.Add(Me.CmbBndExcelBasis)
        gcBondP2.Controls.Add(Me.CmbBndHolidayBasis)
        gcBondP2.Controls.Add(Me.dtBndCallableDate)
        gcBondP2.Controls.Add(Me.dtBndMaturityDateNCD)
        gcBondP2.Controls.Add(Me.dtBndNCD)
        gcBondP2.Controls.Add(Me.dtBndLCD)
        gcBondP2.Controls.Add(Me.dtBndMaturityDate)
        gcBondP2.Controls.Add(Me.txtBndCustodianAdd)
        gcBondP2.Controls.Add(Me.lblBndCustAddress)
        gcBondP2.Controls.Add(Me.lblBndTrusteeArranger)
        gcBondP2.Controls.Add(Me.lblBndCustodian)
        gcBondP2.Controls.Add(Me.lblBndType)
        gcBondP2.Controls.Add(Me.lblBndSecuredFlag)
        gcBondP2.Controls.Add(Me.lblBndForeignStock)
        gcBondP2.Controls.Add(Me.lblBndCallableDate)
        gcBondP2.Controls.Add(Me.lblBndNCD)
        gcBondP2.Controls.Add(Me.lblBndNCDAdjustment)
        gcBondP2.Controls.Add(Me.txtBndNCDAdjustment)
        gcBondP2.Controls.Add(Me.lblBndCreditScore)
        gcBondP2.Controls.Add(Me.txtBndCreditScore)
        gcBondP2.Controls.Add(Me.lblBndHolidayBasis)
        gcBondP2.Controls.Add(Me.lblBndStockCycle)
        gcBondP2.Controls.Add(Me.lblBndSpecialVal)
        gcBondP2.Controls.Add(Me.lblBndMatDateNCD)
        gcBondP2.Controls.Add(Me.lblBndLCD)
        gcBondP2.Controls.Add(Me.lblBndLCDAdjustment)
        gcBondP2.Controls.Add(Me.txtBndLCDAdjustment)
        gcBondP2.Controls.Add(Me.lblBndExcelBasis)
        gcBondP2.Controls.Add(Me.lblBndMaturityDate)
        gcBondP2.Controls.Add(Me.lblBndCoupon)
        gcBondP2.Controls.Add(Me.txtBndCoupon)
        gcBondP2.Controls.Add(Me.lblBndFrequency)
        gcBondP2.Controls.Add(Me.txtBndFrequency)
        gcBondP2.Dock = System.Windows.Forms.DockStyle.Fill
        gcBondP2.Location = New System.Drawing.Point(0, 0)
        gcBondP2.Name = "gcBondP2"
        gcBondP2.Size = New System.Drawing.Size(795, 443)
        gcBondP2.TabIndex = 0
        gcBondP2.Text = "gcBondP2"
        CmbBndValMethod.Location = New System.Drawing.Point(555, 327)
        CmbBndValMethod.Name = "CmbBndValMethod"
        CmbBndValMethod.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        CmbBndValMethod.Properties.Appearance.Options.UseBackColor = True
        CmbBndValMethod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton, New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        CmbBndValMethod.Properties.DropDownRows = 8
        CmbBndValMethod.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        CmbBndValMethod.Properties.HotTrackItems = False
        CmbBndValMethod.Properties.NullText = ""
        CmbBndValMethod.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        CmbBndValMethod.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        CmbBndValMethod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        CmbBndValMethod.Size = New System.Drawing.Size(150, 20)
        CmbBndValMethod.TabIndex = 23
        ConditionValidationRule30.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule30.ErrorText = "This value is not valid"
        dvpBndP2.SetValidationRule(Me.CmbBndValMethod, ConditionValidationRule30)
        lblBndValMethod.Location = New System.Drawing.Point(423, 327)
        lblBndValMethod.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        lblBndValMethod.Name = "lblBndValMethod"
        lblBndValMethod.Size = New System.Drawing.Size(78, 13)
        lblBndValMethod.TabIndex = 86
        lblBndValMethod.Text = "lblBndValMethod"
        dtpEffectiveMaturity.EditValue = Nothing
        dtpEffectiveMaturity.Location = New System.Drawing.Point(208, 213)
        dtpEffectiveMaturity.Name = "dtpEffectiveMaturity"
        dtpEffectiveMaturity.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        dtpEffectiveMaturity.Properties.Appearance.Options.UseBackColor = True
        dtpEffectiveMaturity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        dtpEffectiveMaturity.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        dtpEffectiveMaturity.Size = New System.Drawing.Size(125, 20)
        dtpEffectiveMaturity.TabIndex = 8
        ConditionValidationRule31.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule31.ErrorText = "This value is not valid"
        dvpBndP2.SetValidationRule(Me.dtpEffectiveMaturity, ConditionValidationRule31)
        lblBndEffectiveMaturity.Location = New System.Drawing.Point(45, 213)
        lblBndEffectiveMaturity.Name = "lblBndEffectiveMaturity"
        lblBndEffectiveMaturity.Size = New System.Drawing.Size(111, 13)
        lblBndEffectiveMaturity.TabIndex = 71
        lblBndEffectiveMaturity.Text = "lblBndEffectiveMaturity"
        CmbBndStockCycle.Location = New System.Drawing.Point(208, 327)
        CmbBndStockCycle.Name = "CmbBndStockCycle"
    End Sub


End Class
