Partial Class FormStockWizard
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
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
        Dim ConditionValidationRule18 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.cmbCshValMethod.Size = New System.Drawing.Size(125, 20)
        Me.cmbCshValMethod.TabIndex = 15
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpCash.SetValidationRule(Me.cmbCshValMethod, ConditionValidationRule1)
        Me.lblCashValMethod.Location = New System.Drawing.Point(431, 150)
        Me.lblCashValMethod.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblCashValMethod.Name = "lblCashValMethod"
        Me.lblCashValMethod.Size = New System.Drawing.Size(84, 13)
        Me.lblCashValMethod.TabIndex = 1017
        Me.lblCashValMethod.Text = "lblCashValMethod"
        Me.lblCashComplianceAssetClass.Location = New System.Drawing.Point(79, 254)
        Me.lblCashComplianceAssetClass.Name = "lblCashComplianceAssetClass"
        Me.lblCashComplianceAssetClass.Size = New System.Drawing.Size(140, 13)
        Me.lblCashComplianceAssetClass.TabIndex = 1016
        Me.lblCashComplianceAssetClass.Text = "lblCashComplianceAssetClass"
        Me.CmbCshComplianceAssetClass.Location = New System.Drawing.Point(228, 251)
        Me.CmbCshComplianceAssetClass.Name = "CmbCshComplianceAssetClass"
        Me.CmbCshComplianceAssetClass.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCshComplianceAssetClass.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCshComplianceAssetClass.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbCshComplianceAssetClass.Properties.DropDownRows = 8
        Me.CmbCshComplianceAssetClass.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbCshComplianceAssetClass.Properties.HotTrackItems = False
        Me.CmbCshComplianceAssetClass.Properties.NullText = ""
        Me.CmbCshComplianceAssetClass.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbCshComplianceAssetClass.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbCshComplianceAssetClass.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCshComplianceAssetClass.Size = New System.Drawing.Size(150, 20)
        Me.CmbCshComplianceAssetClass.TabIndex = 10
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpCash.SetValidationRule(Me.CmbCshComplianceAssetClass, ConditionValidationRule2)
        Me.CmbCshStockCycle.Location = New System.Drawing.Point(573, 303)
        Me.CmbCshStockCycle.Name = "CmbCshStockCycle"
        Me.CmbCshStockCycle.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCshStockCycle.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCshStockCycle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbCshStockCycle.Properties.DropDownRows = 8
        Me.CmbCshStockCycle.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbCshStockCycle.Properties.HotTrackItems = False
        Me.CmbCshStockCycle.Properties.NullText = ""
        Me.CmbCshStockCycle.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbCshStockCycle.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbCshStockCycle.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCshStockCycle.Size = New System.Drawing.Size(125, 20)
        Me.CmbCshStockCycle.TabIndex = 21
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpCash.SetValidationRule(Me.CmbCshStockCycle, ConditionValidationRule3)
        Me.txtWithHoldingTax.Location = New System.Drawing.Point(573, 355)
        Me.txtWithHoldingTax.Name = "txtWithHoldingTax"
        Me.txtWithHoldingTax.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtWithHoldingTax.Properties.Appearance.Options.UseBackColor = True
        Me.txtWithHoldingTax.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtWithHoldingTax.Size = New System.Drawing.Size(125, 20)
        Me.txtWithHoldingTax.TabIndex = 23
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpCash.SetValidationRule(Me.txtWithHoldingTax, ConditionValidationRule4)
        Me.lblCashDecla.Location = New System.Drawing.Point(431, 202)
        Me.lblCashDecla.Name = "lblCashDecla"
        Me.lblCashDecla.Size = New System.Drawing.Size(60, 13)
        Me.lblCashDecla.TabIndex = 1013
        Me.lblCashDecla.Text = "lblCashDecla"
        Me.CmbCshDecla.Location = New System.Drawing.Point(573, 199)
        Me.CmbCshDecla.Name = "CmbCshDecla"
        Me.CmbCshDecla.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCshDecla.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCshDecla.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CmbCshDecla.Size = New System.Drawing.Size(125, 20)
        Me.CmbCshDecla.TabIndex = 17
        Me.lblCashIDSource.Location = New System.Drawing.Point(79, 358)
        Me.lblCashIDSource.Name = "lblCashIDSource"
        Me.lblCashIDSource.Size = New System.Drawing.Size(78, 13)
        Me.lblCashIDSource.TabIndex = 1011
        Me.lblCashIDSource.Text = "lblCashIDSource"
        Me.CmbCshIDSource.Location = New System.Drawing.Point(228, 355)
        Me.CmbCshIDSource.Name = "CmbCshIDSource"
        Me.CmbCshIDSource.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCshIDSource.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCshIDSource.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbCshIDSource.Properties.DropDownRows = 8
        Me.CmbCshIDSource.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbCshIDSource.Properties.HotTrackItems = False
        Me.CmbCshIDSource.Properties.NullText = ""
        Me.CmbCshIDSource.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbCshIDSource.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbCshIDSource.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCshIDSource.Size = New System.Drawing.Size(150, 20)
        Me.CmbCshIDSource.TabIndex = 14
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.dvpCash.SetValidationRule(Me.CmbCshIDSource, ConditionValidationRule5)
        Me.lblCashWithHoldingTax.Location = New System.Drawing.Point(431, 358)
        Me.lblCashWithHoldingTax.Name = "lblCashWithHoldingTax"
        Me.lblCashWithHoldingTax.Size = New System.Drawing.Size(109, 13)
        Me.lblCashWithHoldingTax.TabIndex = 1009
        Me.lblCashWithHoldingTax.Text = "lblCashWithHoldingTax"
        Me.calCshRebatableRate.Location = New System.Drawing.Point(228, 329)
        Me.calCshRebatableRate.Name = "calCshRebatableRate"
        Me.calCshRebatableRate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calCshRebatableRate.Properties.Appearance.Options.UseBackColor = True
        Me.calCshRebatableRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.calCshRebatableRate.Size = New System.Drawing.Size(150, 20)
        Me.calCshRebatableRate.TabIndex = 13
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.dvpCash.SetValidationRule(Me.calCshRebatableRate, ConditionValidationRule6)
        Me.lblCashRebateRate.Location = New System.Drawing.Point(79, 332)
        Me.lblCashRebateRate.Name = "lblCashRebateRate"
        Me.lblCashRebateRate.Size = New System.Drawing.Size(92, 13)
        Me.lblCashRebateRate.TabIndex = 1007
        Me.lblCashRebateRate.Text = "lblCashRebateRate"
        Me.CmbCshRebatableFlag.Location = New System.Drawing.Point(228, 303)
        Me.CmbCshRebatableFlag.Name = "CmbCshRebatableFlag"
        Me.CmbCshRebatableFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCshRebatableFlag.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCshRebatableFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CmbCshRebatableFlag.Size = New System.Drawing.Size(125, 20)
        Me.CmbCshRebatableFlag.TabIndex = 12
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.dvpCash.SetValidationRule(Me.CmbCshRebatableFlag, ConditionValidationRule7)
        Me.lblCashRebateFlag.Location = New System.Drawing.Point(79, 306)
        Me.lblCashRebateFlag.Name = "lblCashRebateFlag"
        Me.lblCashRebateFlag.Size = New System.Drawing.Size(89, 13)
        Me.lblCashRebateFlag.TabIndex = 1006
        Me.lblCashRebateFlag.Text = "lblCashRebateFlag"
        Me.CmbCshCountryID.Location = New System.Drawing.Point(573, 173)
        Me.CmbCshCountryID.Name = "CmbCshCountryID"
        Me.CmbCshCountryID.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCshCountryID.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCshCountryID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbCshCountryID.Properties.DropDownRows = 8
        Me.CmbCshCountryID.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbCshCountryID.Properties.HotTrackItems = False
        Me.CmbCshCountryID.Properties.NullText = ""
        Me.CmbCshCountryID.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbCshCountryID.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbCshCountryID.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCshCountryID.Size = New System.Drawing.Size(125, 20)
        Me.CmbCshCountryID.TabIndex = 16
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.dvpCash.SetValidationRule(Me.CmbCshCountryID, ConditionValidationRule8)
        Me.CmbCshAssetClass.Location = New System.Drawing.Point(228, 225)
        Me.CmbCshAssetClass.Name = "CmbCshAssetClass"
        Me.CmbCshAssetClass.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCshAssetClass.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCshAssetClass.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbCshAssetClass.Properties.DropDownRows = 8
        Me.CmbCshAssetClass.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbCshAssetClass.Properties.HotTrackItems = False
        Me.CmbCshAssetClass.Properties.NullText = ""
        Me.CmbCshAssetClass.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbCshAssetClass.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbCshAssetClass.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCshAssetClass.Size = New System.Drawing.Size(150, 20)
        Me.CmbCshAssetClass.TabIndex = 9
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.dvpCash.SetValidationRule(Me.CmbCshAssetClass, ConditionValidationRule9)
        Me.CmbCshAccType.Location = New System.Drawing.Point(228, 199)
        Me.CmbCshAccType.Name = "CmbCshAccType"
        Me.CmbCshAccType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCshAccType.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCshAccType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbCshAccType.Properties.DropDownRows = 8
        Me.CmbCshAccType.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbCshAccType.Properties.HotTrackItems = False
        Me.CmbCshAccType.Properties.NullText = ""
        Me.CmbCshAccType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbCshAccType.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbCshAccType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCshAccType.Size = New System.Drawing.Size(150, 20)
        Me.CmbCshAccType.TabIndex = 8
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule10.ErrorText = "This value is not valid"
        Me.dvpCash.SetValidationRule(Me.CmbCshAccType, ConditionValidationRule10)
        Me.CmbCshCP.Location = New System.Drawing.Point(440, 43)
        Me.CmbCshCP.Name = "CmbCshCP"
        Me.CmbCshCP.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCshCP.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCshCP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbCshCP.Properties.DropDownRows = 8
        Me.CmbCshCP.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbCshCP.Properties.HotTrackItems = False
        Me.CmbCshCP.Properties.NullText = ""
        Me.CmbCshCP.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbCshCP.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbCshCP.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCshCP.Size = New System.Drawing.Size(125, 20)
        Me.CmbCshCP.TabIndex = 2
        Me.CmbCshCurCode.Location = New System.Drawing.Point(334, 43)
        Me.CmbCshCurCode.Name = "CmbCshCurCode"
        Me.CmbCshCurCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCshCurCode.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCshCurCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbCshCurCode.Properties.DropDownRows = 8
        Me.CmbCshCurCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbCshCurCode.Properties.HotTrackItems = False
        Me.CmbCshCurCode.Properties.NullText = ""
        Me.CmbCshCurCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbCshCurCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbCshCurCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCshCurCode.Size = New System.Drawing.Size(100, 20)
        Me.CmbCshCurCode.TabIndex = 1
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule11.ErrorText = "This value is not valid"
        Me.dvpCash.SetValidationRule(Me.CmbCshCurCode, ConditionValidationRule11)
        Me.CmbCshType.Location = New System.Drawing.Point(228, 43)
        Me.CmbCshType.Name = "CmbCshType"
        Me.CmbCshType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCshType.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCshType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbCshType.Properties.DropDownRows = 8
        Me.CmbCshType.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbCshType.Properties.HotTrackItems = False
        Me.CmbCshType.Properties.NullText = ""
        Me.CmbCshType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbCshType.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbCshType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCshType.Size = New System.Drawing.Size(100, 20)
        Me.CmbCshType.TabIndex = 0
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "This value is not valid"
        Me.dvpCash.SetValidationRule(Me.CmbCshType, ConditionValidationRule12)
        Me.CmbCshListedTrade.Location = New System.Drawing.Point(573, 329)
        Me.CmbCshListedTrade.Name = "CmbCshListedTrade"
        Me.CmbCshListedTrade.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCshListedTrade.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCshListedTrade.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CmbCshListedTrade.Size = New System.Drawing.Size(125, 20)
        Me.CmbCshListedTrade.TabIndex = 22
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule13.ErrorText = "This value is not valid"
        Me.dvpCash.SetValidationRule(Me.CmbCshListedTrade, ConditionValidationRule13)
        Me.lblCashListed.Location = New System.Drawing.Point(431, 332)
        Me.lblCashListed.Name = "lblCashListed"
        Me.lblCashListed.Size = New System.Drawing.Size(62, 13)
        Me.lblCashListed.TabIndex = 1003
        Me.lblCashListed.Text = "lblCashListed"
        Me.CmbCshBasis.Location = New System.Drawing.Point(573, 277)
        Me.CmbCshBasis.Name = "CmbCshBasis"
        Me.CmbCshBasis.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCshBasis.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCshBasis.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CmbCshBasis.Properties.Items.AddRange(New Object() {"365", "360"})
        Me.CmbCshBasis.Size = New System.Drawing.Size(125, 20)
        Me.CmbCshBasis.TabIndex = 20
        ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule14.ErrorText = "This value is not valid"
        Me.dvpCash.SetValidationRule(Me.CmbCshBasis, ConditionValidationRule14)
        Me.CmbCshFBank.Location = New System.Drawing.Point(573, 251)
        Me.CmbCshFBank.Name = "CmbCshFBank"
        Me.CmbCshFBank.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCshFBank.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCshFBank.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CmbCshFBank.Size = New System.Drawing.Size(125, 20)
        Me.CmbCshFBank.TabIndex = 19
        ConditionValidationRule15.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule15.ErrorText = "This value is not valid"
        Me.dvpCash.SetValidationRule(Me.CmbCshFBank, ConditionValidationRule15)
        Me.CmbCshIslamic.Location = New System.Drawing.Point(573, 225)
        Me.CmbCshIslamic.Name = "CmbCshIslamic"
        Me.CmbCshIslamic.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCshIslamic.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCshIslamic.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CmbCshIslamic.Size = New System.Drawing.Size(125, 20)
        Me.CmbCshIslamic.TabIndex = 18
        ConditionValidationRule16.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule16.ErrorText = "This value is not valid"
        Me.dvpCash.SetValidationRule(Me.CmbCshIslamic, ConditionValidationRule16)
        Me.lblCashISINCode.Location = New System.Drawing.Point(79, 280)
        Me.lblCashISINCode.Name = "lblCashISINCode"
        Me.lblCashISINCode.Size = New System.Drawing.Size(80, 13)
        Me.lblCashISINCode.TabIndex = 36
        Me.lblCashISINCode.Text = "lblCashISINCode"
        Me.txtCshISINCode.Location = New System.Drawing.Point(228, 277)
        Me.txtCshISINCode.Name = "txtCshISINCode"
        Me.txtCshISINCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtCshISINCode.Properties.Appearance.Options.UseBackColor = True
        Me.txtCshISINCode.Size = New System.Drawing.Size(150, 20)
        Me.txtCshISINCode.TabIndex = 11
        Me.lblCashStockCycle.Location = New System.Drawing.Point(431, 306)
        Me.lblCashStockCycle.Name = "lblCashStockCycle"
        Me.lblCashStockCycle.Size = New System.Drawing.Size(86, 13)
        Me.lblCashStockCycle.TabIndex = 32
        Me.lblCashStockCycle.Text = "lblCashStockCycle"
        Me.lblCashBasis.Location = New System.Drawing.Point(431, 280)
        Me.lblCashBasis.Name = "lblCashBasis"
        Me.lblCashBasis.Size = New System.Drawing.Size(58, 13)
        Me.lblCashBasis.TabIndex = 30
        Me.lblCashBasis.Text = "lblCashBasis"
        Me.lblCashForBank.Location = New System.Drawing.Point(431, 254)
        Me.lblCashForBank.Name = "lblCashForBank"
        Me.lblCashForBank.Size = New System.Drawing.Size(73, 13)
        Me.lblCashForBank.TabIndex = 28
        Me.lblCashForBank.Text = "lblCashForBank"
        Me.lblCashIslamic.Location = New System.Drawing.Point(431, 228)
        Me.lblCashIslamic.Name = "lblCashIslamic"
        Me.lblCashIslamic.Size = New System.Drawing.Size(66, 13)
        Me.lblCashIslamic.TabIndex = 26
        Me.lblCashIslamic.Text = "lblCashIslamic"
        Me.lblCashCountryID.Location = New System.Drawing.Point(431, 176)
        Me.lblCashCountryID.Name = "lblCashCountryID"
        Me.lblCashCountryID.Size = New System.Drawing.Size(84, 13)
        Me.lblCashCountryID.TabIndex = 24
        Me.lblCashCountryID.Text = "lblCashCountryID"
        Me.lblCashAssetClass.Location = New System.Drawing.Point(79, 228)
        Me.lblCashAssetClass.Name = "lblCashAssetClass"
        Me.lblCashAssetClass.Size = New System.Drawing.Size(86, 13)
        Me.lblCashAssetClass.TabIndex = 22
        Me.lblCashAssetClass.Text = "lblCashAssetClass"
        Me.lblCashAccType.Location = New System.Drawing.Point(79, 202)
        Me.lblCashAccType.Name = "lblCashAccType"
        Me.lblCashAccType.Size = New System.Drawing.Size(75, 13)
        Me.lblCashAccType.TabIndex = 20
        Me.lblCashAccType.Text = "lblCashAccType"
        Me.lblCashType.Location = New System.Drawing.Point(79, 176)
        Me.lblCashType.Name = "lblCashType"
        Me.lblCashType.Size = New System.Drawing.Size(58, 13)
        Me.lblCashType.TabIndex = 18
        Me.lblCashType.Text = "lblCashType"
        Me.txtCshType.Location = New System.Drawing.Point(228, 173)
        Me.txtCshType.Name = "txtCshType"
        Me.txtCshType.Properties.MaxLength = 15
        Me.txtCshType.Properties.ReadOnly = True
        Me.txtCshType.Size = New System.Drawing.Size(150, 20)
        Me.txtCshType.TabIndex = 7
        Me.lblCashCurrency.Location = New System.Drawing.Point(79, 150)
        Me.lblCashCurrency.Name = "lblCashCurrency"
        Me.lblCashCurrency.Size = New System.Drawing.Size(78, 13)
        Me.lblCashCurrency.TabIndex = 16
        Me.lblCashCurrency.Text = "lblCashCurrency"
        Me.txtCshCurCode.Location = New System.Drawing.Point(228, 147)
        Me.txtCshCurCode.Name = "txtCshCurCode"
        Me.txtCshCurCode.Properties.MaxLength = 15
        Me.txtCshCurCode.Properties.ReadOnly = True
        Me.txtCshCurCode.Size = New System.Drawing.Size(150, 20)
        Me.txtCshCurCode.TabIndex = 6
        Me.lblCashCPCode.Location = New System.Drawing.Point(79, 124)
        Me.lblCashCPCode.Name = "lblCashCPCode"
        Me.lblCashCPCode.Size = New System.Drawing.Size(72, 13)
        Me.lblCashCPCode.TabIndex = 12
        Me.lblCashCPCode.Text = "lblCashCPCode"
        Me.txtCshCPCode.Location = New System.Drawing.Point(228, 121)
        Me.txtCshCPCode.Name = "txtCshCPCode"
        Me.txtCshCPCode.Properties.MaxLength = 15
        Me.txtCshCPCode.Properties.ReadOnly = True
        Me.txtCshCPCode.Size = New System.Drawing.Size(150, 20)
        Me.txtCshCPCode.TabIndex = 5
        Me.lblCashDesc.Location = New System.Drawing.Point(79, 98)
        Me.lblCashDesc.Name = "lblCashDesc"
        Me.lblCashDesc.Size = New System.Drawing.Size(57, 13)
        Me.lblCashDesc.TabIndex = 10
        Me.lblCashDesc.Text = "lblCashDesc"
        Me.txtCshDescription.Location = New System.Drawing.Point(228, 95)
        Me.txtCshDescription.Name = "txtCshDescription"
        Me.txtCshDescription.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCshDescription.Properties.Appearance.Options.UseBackColor = True
        Me.txtCshDescription.Size = New System.Drawing.Size(470, 20)
        Me.txtCshDescription.TabIndex = 4
        ConditionValidationRule17.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule17.ErrorText = "This value is not valid"
        Me.dvpCash.SetValidationRule(Me.txtCshDescription, ConditionValidationRule17)
        Me.txtCshStockName.Location = New System.Drawing.Point(228, 69)
        Me.txtCshStockName.Name = "txtCshStockName"
        Me.txtCshStockName.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCshStockName.Properties.Appearance.Options.UseBackColor = True
        Me.txtCshStockName.Properties.MaxLength = 50
        Me.txtCshStockName.Size = New System.Drawing.Size(470, 20)
        Me.txtCshStockName.TabIndex = 3
        ConditionValidationRule18.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule18.ErrorText = "This value is not valid"
        Me.dvpCash.SetValidationRule(Me.txtCshStockName, ConditionValidationRule18)
        Me.lblCashStockName.Location = New System.Drawing.Point(79, 72)
        Me.lblCashStockName.Name = "lblCashStockName"
        Me.lblCashStockName.Size = New System.Drawing.Size(87, 13)
        Me.lblCashStockName.TabIndex = 7
        Me.lblCashStockName.Text = "lblCashStockName"
        Me.lblCashStockCode.Location = New System.Drawing.Point(79, 46)
        Me.lblCashStockCode.Name = "lblCashStockCode"
        Me.lblCashStockCode.Size = New System.Drawing.Size(85, 13)
        Me.lblCashStockCode.TabIndex = 3
        Me.lblCashStockCode.Text = "lblCashStockCode"
        Me.BondMainPage.Controls.Add(Me.gcBondMain)
        Me.BondMainPage.DescriptionText = ""
        Me.BondMainPage.Name = "BondMainPage"
        Me.BondMainPage.Size = New System.Drawing.Size(795, 443)
        Me.BondMainPage.Text = "BondMainPageText"
        Me.gcBondMain.Controls.Add(Me.lblLocalStockCode)
        Me.gcBondMain.Controls.Add(Me.txtLocalStockCode)
        Me.gcBondMain.Controls.Add(Me.lblBndFacilityCode)
        Me.gcBondMain.Controls.Add(Me.txtBndFacilityCode)
        Me.gcBondMain.Controls.Add(Me.lblBndComplianceAssetClass)
        Me.gcBondMain.Controls.Add(Me.CmbBndComplianceAssetClass)
        Me.gcBondMain.Controls.Add(Me.LblBndNewCodeStatus)
        Me.gcBondMain.Controls.Add(Me.TxtBndIssuedSize)
        Me.gcBondMain.Controls.Add(Me.lblBndDeclare)
        Me.gcBondMain.Controls.Add(Me.CmbBndDeclare)
        Me.gcBondMain.Controls.Add(Me.lblBndIDSource)
        Me.gcBondMain.Controls.Add(Me.CmbBndIDSource)
        Me.gcBondMain.Controls.Add(Me.calBndRebatableRate)
        Me.gcBondMain.Controls.Add(Me.lblBndRebatableRate)
        Me.gcBondMain.Controls.Add(Me.CmbBndRebatableFlag)
        Me.gcBondMain.Controls.Add(Me.lblBndRebatableFlag)
        Me.gcBondMain.Controls.Add(Me.CmbBndCountryID)
        Me.gcBondMain.Controls.Add(Me.CmbBndAssetClass)
        Me.gcBondMain.Controls.Add(Me.CmbBndCurCode)
        Me.gcBondMain.Controls.Add(Me.CmbBndIntSector)
        Me.gcBondMain.Controls.Add(Me.CmbBndKLSESector)
        Me.gcBondMain.Controls.Add(Me.CmbBndAccType)
        Me.gcBondMain.Controls.Add(Me.CmbBndIssuerCode)
        Me.gcBondMain.Controls.Add(Me.CmbBndIslamicFlag)
        Me.gcBondMain.Controls.Add(Me.lblBndIslamic)
        Me.gcBondMain.Controls.Add(Me.lblBndListed)
        Me.gcBondMain.Controls.Add(Me.CmbBndListedTrade)
        Me.gcBondMain.Controls.Add(Me.lblBndISINCode)
        Me.gcBondMain.Controls.Add(Me.txtBndISINCode)
        Me.gcBondMain.Controls.Add(Me.lblBndCountryID)
        Me.gcBondMain.Controls.Add(Me.lblBndAssetClass)
        Me.gcBondMain.Controls.Add(Me.lblBndCurrCode)
        Me.gcBondMain.Controls.Add(Me.lblBndInternalSector)
        Me.gcBondMain.Controls.Add(Me.lblBndKLSESector)
        Me.gcBondMain.Controls.Add(Me.lblBndAccountType)
        Me.gcBondMain.Controls.Add(Me.lblBndIssuedSize)
        Me.gcBondMain.Controls.Add(Me.lblBndIssuerCode)
        Me.gcBondMain.Controls.Add(Me.lblBndDescription)
        Me.gcBondMain.Controls.Add(Me.txtBndDescription)
        Me.gcBondMain.Controls.Add(Me.txtBndStockName)
        Me.gcBondMain.Controls.Add(Me.lblBndStockName)
        Me.gcBondMain.Controls.Add(Me.txtBndStockCode)
        Me.gcBondMain.Controls.Add(Me.lblBndStockCode)
        Me.gcBondMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcBondMain.Location = New System.Drawing.Point(0, 0)
        Me.gcBondMain.Name = "gcBondMain"
        Me.gcBondMain.Size = New System.Drawing.Size(795, 443)
        Me.gcBondMain.TabIndex = 0
        Me.gcBondMain.Text = "gcBondMain"
        Me.lblLocalStockCode.Location = New System.Drawing.Point(438, 358)
        Me.lblLocalStockCode.Name = "lblLocalStockCode"
        Me.lblLocalStockCode.Size = New System.Drawing.Size(85, 13)
        Me.lblLocalStockCode.TabIndex = 85
        Me.lblLocalStockCode.Text = "lblLocalStockCode"
        Me.txtLocalStockCode.Location = New System.Drawing.Point(565, 355)
        Me.txtLocalStockCode.Name = "txtLocalStockCode"
        Me.txtLocalStockCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtLocalStockCode.Properties.Appearance.Options.UseBackColor = True
        Me.txtLocalStockCode.Size = New System.Drawing.Size(125, 20)
        Me.txtLocalStockCode.TabIndex = 21
        Me.lblBndFacilityCode.Location = New System.Drawing.Point(438, 176)
        Me.lblBndFacilityCode.Name = "lblBndFacilityCode"
        Me.lblBndFacilityCode.Size = New System.Drawing.Size(86, 13)
        Me.lblBndFacilityCode.TabIndex = 83
        Me.lblBndFacilityCode.Text = "lblBndFacilityCode"
        Me.txtBndFacilityCode.Location = New System.Drawing.Point(565, 173)
        Me.txtBndFacilityCode.Name = "txtBndFacilityCode"
        Me.txtBndFacilityCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtBndFacilityCode.Properties.Appearance.Options.UseBackColor = True
        Me.txtBndFacilityCode.Size = New System.Drawing.Size(125, 20)
        Me.txtBndFacilityCode.TabIndex = 14
        Me.lblBndComplianceAssetClass.Location = New System.Drawing.Point(93, 306)
        Me.lblBndComplianceAssetClass.Name = "lblBndComplianceAssetClass"
        Me.lblBndComplianceAssetClass.Size = New System.Drawing.Size(134, 13)
    End Sub

End Class
