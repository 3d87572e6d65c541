Partial Class FormStockWizard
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
        Dim ConditionValidationRule18 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule19 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        '
        'CmbEqtComplianceAssetClass
        '
        Me.CmbEqtComplianceAssetClass.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbEqtComplianceAssetClass.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbEqtComplianceAssetClass.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbEqtComplianceAssetClass.Size = New System.Drawing.Size(150, 20)
        Me.CmbEqtComplianceAssetClass.TabIndex = 9
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpEqtMain.SetValidationRule(Me.CmbEqtComplianceAssetClass, ConditionValidationRule1)
        '
        'CmbEqtStockCycle
        '
        Me.CmbEqtStockCycle.Location = New System.Drawing.Point(565, 222)
        Me.CmbEqtStockCycle.Name = "CmbEqtStockCycle"
        Me.CmbEqtStockCycle.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEqtStockCycle.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEqtStockCycle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbEqtStockCycle.Properties.DropDownRows = 8
        Me.CmbEqtStockCycle.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbEqtStockCycle.Properties.HotTrackItems = False
        Me.CmbEqtStockCycle.Properties.NullText = ""
        Me.CmbEqtStockCycle.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbEqtStockCycle.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbEqtStockCycle.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbEqtStockCycle.Size = New System.Drawing.Size(125, 20)
        Me.CmbEqtStockCycle.TabIndex = 15
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpEqtMain.SetValidationRule(Me.CmbEqtStockCycle, ConditionValidationRule2)
        '
        'TxtEqtIssuedSize
        '
        Me.TxtEqtIssuedSize.Location = New System.Drawing.Point(220, 144)
        Me.TxtEqtIssuedSize.Name = "TxtEqtIssuedSize"
        Me.TxtEqtIssuedSize.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtEqtIssuedSize.Properties.Appearance.Options.UseBackColor = True
        Me.TxtEqtIssuedSize.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TxtEqtIssuedSize.Size = New System.Drawing.Size(150, 20)
        Me.TxtEqtIssuedSize.TabIndex = 4
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpEqtMain.SetValidationRule(Me.TxtEqtIssuedSize, ConditionValidationRule3)
        '
        'lblEqtDecla
        '
        Me.lblEqtDecla.Location = New System.Drawing.Point(412, 199)
        Me.lblEqtDecla.Name = "lblEqtDecla"
        Me.lblEqtDecla.Size = New System.Drawing.Size(52, 13)
        Me.lblEqtDecla.TabIndex = 77
        Me.lblEqtDecla.Text = "lblEqtDecla"
        '
        'CmbEqtDecla
        '
        Me.CmbEqtDecla.Location = New System.Drawing.Point(565, 196)
        Me.CmbEqtDecla.Name = "CmbEqtDecla"
        Me.CmbEqtDecla.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEqtDecla.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEqtDecla.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CmbEqtDecla.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbEqtDecla.Size = New System.Drawing.Size(125, 20)
        Me.CmbEqtDecla.TabIndex = 14
        '
        'lblEqtIDSource
        '
        Me.lblEqtIDSource.Location = New System.Drawing.Point(75, 354)
        Me.lblEqtIDSource.Name = "lblEqtIDSource"
        Me.lblEqtIDSource.Size = New System.Drawing.Size(70, 13)
        Me.lblEqtIDSource.TabIndex = 75
        Me.lblEqtIDSource.Text = "lblEqtIDSource"
        '
        'CmbEqtIDSource
        '
        Me.CmbEqtIDSource.Location = New System.Drawing.Point(220, 352)
        Me.CmbEqtIDSource.Name = "CmbEqtIDSource"
        Me.CmbEqtIDSource.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEqtIDSource.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEqtIDSource.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbEqtIDSource.Properties.DropDownRows = 8
        Me.CmbEqtIDSource.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbEqtIDSource.Properties.HotTrackItems = False
        Me.CmbEqtIDSource.Properties.NullText = ""
        Me.CmbEqtIDSource.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbEqtIDSource.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbEqtIDSource.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbEqtIDSource.Size = New System.Drawing.Size(150, 20)
        Me.CmbEqtIDSource.TabIndex = 12
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpEqtMain.SetValidationRule(Me.CmbEqtIDSource, ConditionValidationRule4)
        '
        'lblEQTNewCodeStatus
        '
        Me.lblEQTNewCodeStatus.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblEQTNewCodeStatus.Appearance.Image = Global.ObreRo.My.Resources.Resources.Fendaren_Indicator_Yes
        Me.lblEQTNewCodeStatus.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEQTNewCodeStatus.Appearance.Options.UseForeColor = True
        Me.lblEQTNewCodeStatus.Appearance.Options.UseImage = True
        Me.lblEQTNewCodeStatus.Appearance.Options.UseImageAlign = True
        Me.lblEQTNewCodeStatus.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.lblEQTNewCodeStatus.Location = New System.Drawing.Point(376, 42)
        Me.lblEQTNewCodeStatus.Name = "lblEQTNewCodeStatus"
        Me.lblEQTNewCodeStatus.Size = New System.Drawing.Size(21, 16)
        Me.lblEQTNewCodeStatus.TabIndex = 73
        Me.lblEQTNewCodeStatus.Text = "-"
        Me.lblEQTNewCodeStatus.Visible = False
        '
        'CmbEqtLowerCostMV
        '
        Me.CmbEqtLowerCostMV.Location = New System.Drawing.Point(565, 300)
        Me.CmbEqtLowerCostMV.Name = "CmbEqtLowerCostMV"
        Me.CmbEqtLowerCostMV.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEqtLowerCostMV.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEqtLowerCostMV.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CmbEqtLowerCostMV.Size = New System.Drawing.Size(125, 20)
        Me.CmbEqtLowerCostMV.TabIndex = 18
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.dvpEqtMain.SetValidationRule(Me.CmbEqtLowerCostMV, ConditionValidationRule5)
        '
        'lblEqtLowerCostMV
        '
        Me.lblEqtLowerCostMV.Location = New System.Drawing.Point(412, 303)
        Me.lblEqtLowerCostMV.Name = "lblEqtLowerCostMV"
        Me.lblEqtLowerCostMV.Size = New System.Drawing.Size(91, 13)
        Me.lblEqtLowerCostMV.TabIndex = 72
        Me.lblEqtLowerCostMV.Text = "lblEqtLowerCostMV"
        '
        'lblEqtRebatableFlag
        '
        Me.lblEqtRebatableFlag.Location = New System.Drawing.Point(412, 329)
        Me.lblEqtRebatableFlag.Name = "lblEqtRebatableFlag"
        Me.lblEqtRebatableFlag.Size = New System.Drawing.Size(95, 13)
        Me.lblEqtRebatableFlag.TabIndex = 70
        Me.lblEqtRebatableFlag.Text = "lblEqtRebatableFlag"
        '
        'CmbEqtRebatableFlag
        '
        Me.CmbEqtRebatableFlag.Location = New System.Drawing.Point(565, 326)
        Me.CmbEqtRebatableFlag.Name = "CmbEqtRebatableFlag"
        Me.CmbEqtRebatableFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEqtRebatableFlag.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEqtRebatableFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CmbEqtRebatableFlag.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbEqtRebatableFlag.Size = New System.Drawing.Size(125, 20)
        Me.CmbEqtRebatableFlag.TabIndex = 19
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.dvpEqtMain.SetValidationRule(Me.CmbEqtRebatableFlag, ConditionValidationRule6)
        '
        'lblEqtRebatableRate
        '
        Me.lblEqtRebatableRate.Location = New System.Drawing.Point(412, 355)
        Me.lblEqtRebatableRate.Name = "lblEqtRebatableRate"
        Me.lblEqtRebatableRate.Size = New System.Drawing.Size(98, 13)
        Me.lblEqtRebatableRate.TabIndex = 68
        Me.lblEqtRebatableRate.Text = "lblEqtRebatableRate"
        '
        'calEqtRebatableRate
        '
        Me.calEqtRebatableRate.Location = New System.Drawing.Point(564, 352)
        Me.calEqtRebatableRate.Name = "calEqtRebatableRate"
        Me.calEqtRebatableRate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calEqtRebatableRate.Properties.Appearance.Options.UseBackColor = True
        Me.calEqtRebatableRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.calEqtRebatableRate.Size = New System.Drawing.Size(150, 20)
        Me.calEqtRebatableRate.TabIndex = 20
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.dvpEqtMain.SetValidationRule(Me.calEqtRebatableRate, ConditionValidationRule7)
        '
        'CmbEqtCountryID
        '
        Me.CmbEqtCountryID.Location = New System.Drawing.Point(220, 326)
        Me.CmbEqtCountryID.Name = "CmbEqtCountryID"
        Me.CmbEqtCountryID.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEqtCountryID.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEqtCountryID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Redo)})
        Me.CmbEqtCountryID.Properties.DropDownRows = 8
        Me.CmbEqtCountryID.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbEqtCountryID.Properties.HotTrackItems = False
        Me.CmbEqtCountryID.Properties.NullText = ""
        Me.CmbEqtCountryID.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbEqtCountryID.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbEqtCountryID.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbEqtCountryID.Size = New System.Drawing.Size(150, 20)
        Me.CmbEqtCountryID.TabIndex = 11
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.dvpEqtMain.SetValidationRule(Me.CmbEqtCountryID, ConditionValidationRule8)
        '
        'CmbEqtCurCode
        '
        Me.CmbEqtCurCode.Location = New System.Drawing.Point(220, 300)
        Me.CmbEqtCurCode.Name = "CmbEqtCurCode"
        Me.CmbEqtCurCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEqtCurCode.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEqtCurCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Redo)})
        Me.CmbEqtCurCode.Properties.DropDownRows = 8
        Me.CmbEqtCurCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbEqtCurCode.Properties.HotTrackItems = False
        Me.CmbEqtCurCode.Properties.NullText = ""
        Me.CmbEqtCurCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbEqtCurCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbEqtCurCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbEqtCurCode.Size = New System.Drawing.Size(150, 20)
        Me.CmbEqtCurCode.TabIndex = 10
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.dvpEqtMain.SetValidationRule(Me.CmbEqtCurCode, ConditionValidationRule9)
        '
        'CmbEqtAssetClass
        '
        Me.CmbEqtAssetClass.Location = New System.Drawing.Point(220, 248)
        Me.CmbEqtAssetClass.Name = "CmbEqtAssetClass"
        Me.CmbEqtAssetClass.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEqtAssetClass.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEqtAssetClass.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Redo)})
        Me.CmbEqtAssetClass.Properties.DropDownRows = 8
        Me.CmbEqtAssetClass.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbEqtAssetClass.Properties.HotTrackItems = False
        Me.CmbEqtAssetClass.Properties.NullText = ""
        Me.CmbEqtAssetClass.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbEqtAssetClass.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbEqtAssetClass.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbEqtAssetClass.Size = New System.Drawing.Size(150, 20)
        Me.CmbEqtAssetClass.TabIndex = 8
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule10.ErrorText = "This value is not valid"
        Me.dvpEqtMain.SetValidationRule(Me.CmbEqtAssetClass, ConditionValidationRule10)
        '
        'CmbEqtAccType
        '
        Me.CmbEqtAccType.Location = New System.Drawing.Point(220, 222)
        Me.CmbEqtAccType.Name = "CmbEqtAccType"
        Me.CmbEqtAccType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEqtAccType.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEqtAccType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Redo)})
        Me.CmbEqtAccType.Properties.DropDownRows = 8
        Me.CmbEqtAccType.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbEqtAccType.Properties.HotTrackItems = False
        Me.CmbEqtAccType.Properties.NullText = ""
        Me.CmbEqtAccType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbEqtAccType.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbEqtAccType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbEqtAccType.Size = New System.Drawing.Size(150, 20)
        Me.CmbEqtAccType.TabIndex = 7
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule11.ErrorText = "This value is not valid"
        Me.dvpEqtMain.SetValidationRule(Me.CmbEqtAccType, ConditionValidationRule11)
        '
        'CmbEqtIntSector
        '
        Me.CmbEqtIntSector.Location = New System.Drawing.Point(220, 196)
        Me.CmbEqtIntSector.Name = "CmbEqtIntSector"
        Me.CmbEqtIntSector.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEqtIntSector.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEqtIntSector.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Redo)})
        Me.CmbEqtIntSector.Properties.DropDownRows = 8
        Me.CmbEqtIntSector.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbEqtIntSector.Properties.HotTrackItems = False
        Me.CmbEqtIntSector.Properties.NullText = ""
        Me.CmbEqtIntSector.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbEqtIntSector.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbEqtIntSector.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbEqtIntSector.Size = New System.Drawing.Size(150, 20)
        Me.CmbEqtIntSector.TabIndex = 6
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "This value is not valid"
        Me.dvpEqtMain.SetValidationRule(Me.CmbEqtIntSector, ConditionValidationRule12)
        '
        'CmbEqtKLSESector
        '
        Me.CmbEqtKLSESector.Location = New System.Drawing.Point(220, 170)
        Me.CmbEqtKLSESector.Name = "CmbEqtKLSESector"
        Me.CmbEqtKLSESector.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEqtKLSESector.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEqtKLSESector.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Redo)})
        Me.CmbEqtKLSESector.Properties.DropDownRows = 8
        Me.CmbEqtKLSESector.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbEqtKLSESector.Properties.HotTrackItems = False
        Me.CmbEqtKLSESector.Properties.NullText = ""
        Me.CmbEqtKLSESector.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbEqtKLSESector.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbEqtKLSESector.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbEqtKLSESector.Size = New System.Drawing.Size(150, 20)
        Me.CmbEqtKLSESector.TabIndex = 5
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule13.ErrorText = "This value is not valid"
        Me.dvpEqtMain.SetValidationRule(Me.CmbEqtKLSESector, ConditionValidationRule13)
        '
        'CmbEqtIssuerCode
        '
        Me.CmbEqtIssuerCode.Location = New System.Drawing.Point(220, 118)
        Me.CmbEqtIssuerCode.Name = "CmbEqtIssuerCode"
        Me.CmbEqtIssuerCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEqtIssuerCode.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEqtIssuerCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Redo)})
        Me.CmbEqtIssuerCode.Properties.DropDownRows = 8
        Me.CmbEqtIssuerCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbEqtIssuerCode.Properties.HotTrackItems = False
        Me.CmbEqtIssuerCode.Properties.NullText = ""
        Me.CmbEqtIssuerCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbEqtIssuerCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbEqtIssuerCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbEqtIssuerCode.Size = New System.Drawing.Size(150, 20)
        Me.CmbEqtIssuerCode.TabIndex = 3
        ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule14.ErrorText = "This value is not valid"
        Me.dvpEqtMain.SetValidationRule(Me.CmbEqtIssuerCode, ConditionValidationRule14)
        '
        'txtEqtDescription
        '
        Me.txtEqtDescription.Location = New System.Drawing.Point(220, 92)
        Me.txtEqtDescription.Name = "txtEqtDescription"
        Me.txtEqtDescription.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtEqtDescription.Properties.Appearance.Options.UseBackColor = True
        Me.txtEqtDescription.Size = New System.Drawing.Size(494, 20)
        Me.txtEqtDescription.TabIndex = 2
        ConditionValidationRule15.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule15.ErrorText = "This value is not valid"
        Me.dvpEqtMain.SetValidationRule(Me.txtEqtDescription, ConditionValidationRule15)
        '
        'txtEqtStockName
        '
        Me.txtEqtStockName.Location = New System.Drawing.Point(220, 66)
        Me.txtEqtStockName.Name = "txtEqtStockName"
        Me.txtEqtStockName.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtEqtStockName.Properties.Appearance.Options.UseBackColor = True
        Me.txtEqtStockName.Properties.MaxLength = 50
        Me.txtEqtStockName.Size = New System.Drawing.Size(494, 20)
        Me.txtEqtStockName.TabIndex = 1
        ConditionValidationRule16.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule16.ErrorText = "This value is not valid"
        Me.dvpEqtMain.SetValidationRule(Me.txtEqtStockName, ConditionValidationRule16)
        '
        'txtEqtStockCode
        '
        Me.txtEqtStockCode.Location = New System.Drawing.Point(220, 40)
        Me.txtEqtStockCode.Name = "txtEqtStockCode"
        Me.txtEqtStockCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtEqtStockCode.Properties.Appearance.Options.UseBackColor = True
        Me.txtEqtStockCode.Properties.MaxLength = 50
        Me.txtEqtStockCode.Size = New System.Drawing.Size(150, 20)
        Me.txtEqtStockCode.TabIndex = 0
        ConditionValidationRule17.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule17.ErrorText = "This value is not valid"
        Me.dvpEqtMain.SetValidationRule(Me.txtEqtStockCode, ConditionValidationRule17)
        '
        'CmbEqtIslamicFlag
        '
        Me.CmbEqtIslamicFlag.Location = New System.Drawing.Point(565, 274)
        Me.CmbEqtIslamicFlag.Name = "CmbEqtIslamicFlag"
        Me.CmbEqtIslamicFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEqtIslamicFlag.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEqtIslamicFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CmbEqtIslamicFlag.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbEqtIslamicFlag.Size = New System.Drawing.Size(125, 20)
        Me.CmbEqtIslamicFlag.TabIndex = 17
        ConditionValidationRule18.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule18.ErrorText = "This value is not valid"
        Me.dvpEqtMain.SetValidationRule(Me.CmbEqtIslamicFlag, ConditionValidationRule18)
        '
        'lblEqtIslamic
        '
        Me.lblEqtIslamic.Location = New System.Drawing.Point(413, 277)
        Me.lblEqtIslamic.Name = "lblEqtIslamic"
        Me.lblEqtIslamic.Size = New System.Drawing.Size(58, 13)
        Me.lblEqtIslamic.TabIndex = 65
        Me.lblEqtIslamic.Text = "lblEqtIslamic"
        '
        'lblEqtListed
        '
        Me.lblEqtListed.Location = New System.Drawing.Point(412, 251)
        Me.lblEqtListed.Name = "lblEqtListed"
        Me.lblEqtListed.Size = New System.Drawing.Size(54, 13)
        Me.lblEqtListed.TabIndex = 64
        Me.lblEqtListed.Text = "lblEqtListed"
        '
        'CmbEqtListedTrade
        '
        Me.CmbEqtListedTrade.Location = New System.Drawing.Point(565, 248)
        Me.CmbEqtListedTrade.Name = "CmbEqtListedTrade"
        Me.CmbEqtListedTrade.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEqtListedTrade.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEqtListedTrade.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CmbEqtListedTrade.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbEqtListedTrade.Size = New System.Drawing.Size(125, 20)
        Me.CmbEqtListedTrade.TabIndex = 16
        ConditionValidationRule19.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule19.ErrorText = "This value is not valid"
        Me.dvpEqtMain.SetValidationRule(Me.CmbEqtListedTrade, ConditionValidationRule19)
        '
        'lblEqtISINCode
        '
        Me.lblEqtISINCode.Location = New System.Drawing.Point(413, 173)
        Me.lblEqtISINCode.Name = "lblEqtISINCode"
        Me.lblEqtISINCode.Size = New System.Drawing.Size(72, 13)
        Me.lblEqtISINCode.TabIndex = 31
        Me.lblEqtISINCode.Text = "lblEqtISINCode"
        '
        'txtEqtISINCode
        '
        Me.txtEqtISINCode.Location = New System.Drawing.Point(565, 170)
        Me.txtEqtISINCode.Name = "txtEqtISINCode"
        Me.txtEqtISINCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtEqtISINCode.Properties.Appearance.Options.UseBackColor = True
        Me.txtEqtISINCode.Size = New System.Drawing.Size(125, 20)
        Me.txtEqtISINCode.TabIndex = 13
        '
        'lblEqtCountryID
        '
        Me.lblEqtCountryID.Location = New System.Drawing.Point(75, 328)
        Me.lblEqtCountryID.Name = "lblEqtCountryID"
        Me.lblEqtCountryID.Size = New System.Drawing.Size(76, 13)
        Me.lblEqtCountryID.TabIndex = 27
        Me.lblEqtCountryID.Text = "lblEqtCountryID"
        '
        'lblEqtStockCycle
        '
        Me.lblEqtStockCycle.Location = New System.Drawing.Point(412, 225)
        Me.lblEqtStockCycle.Name = "lblEqtStockCycle"
        Me.lblEqtStockCycle.Size = New System.Drawing.Size(78, 13)
        Me.lblEqtStockCycle.TabIndex = 25
        Me.lblEqtStockCycle.Text = "lblEqtStockCycle"
        '
        'lblEqtAssetClass
        '
        Me.lblEqtAssetClass.Location = New System.Drawing.Point(75, 250)
        Me.lblEqtAssetClass.Name = "lblEqtAssetClass"
        Me.lblEqtAssetClass.Size = New System.Drawing.Size(78, 13)
        Me.lblEqtAssetClass.TabIndex = 21
        Me.lblEqtAssetClass.Text = "lblEqtAssetClass"
        '
        'lblEqtCurrCode
        '
        Me.lblEqtCurrCode.Location = New System.Drawing.Point(75, 302)
        Me.lblEqtCurrCode.Name = "lblEqtCurrCode"
        Me.lblEqtCurrCode.Size = New System.Drawing.Size(72, 13)
        Me.lblEqtCurrCode.TabIndex = 19
        Me.lblEqtCurrCode.Text = "lblEqtCurrCode"
        '
        'lblEqtAccType
        '
        Me.lblEqtAccType.Location = New System.Drawing.Point(75, 224)
        Me.lblEqtAccType.Name = "lblEqtAccType"
        Me.lblEqtAccType.Size = New System.Drawing.Size(67, 13)
        Me.lblEqtAccType.TabIndex = 17
        Me.lblEqtAccType.Text = "lblEqtAccType"
        '
        'lblEqtInternalSector
        '
        Me.lblEqtInternalSector.Location = New System.Drawing.Point(75, 198)
        Me.lblEqtInternalSector.Name = "lblEqtInternalSector"
        Me.lblEqtInternalSector.Size = New System.Drawing.Size(95, 13)
        Me.lblEqtInternalSector.TabIndex = 15
        Me.lblEqtInternalSector.Text = "lblEqtInternalSector"
        '
        'lblEqtKLSESector
        '
        Me.lblEqtKLSESector.Location = New System.Drawing.Point(75, 172)
        Me.lblEqtKLSESector.Name = "lblEqtKLSESector"
        Me.lblEqtKLSESector.Size = New System.Drawing.Size(80, 13)
        Me.lblEqtKLSESector.TabIndex = 13
        Me.lblEqtKLSESector.Text = "lblEqtKLSESector"
        '
        'lblEqtIssuerCode
        '
        Me.lblEqtIssuerCode.Location = New System.Drawing.Point(75, 120)
        Me.lblEqtIssuerCode.Name = "lblEqtIssuerCode"
        Me.lblEqtIssuerCode.Size = New System.Drawing.Size(81, 13)
        Me.lblEqtIssuerCode.TabIndex = 11
        Me.lblEqtIssuerCode.Text = "lblEqtIssuerCode"
        '
        'lblEqtIssuedSize
        '
        Me.lblEqtIssuedSize.Location = New System.Drawing.Point(75, 146)
        Me.lblEqtIssuedSize.Name = "lblEqtIssuedSize"
        Me.lblEqtIssuedSize.Size = New System.Drawing.Size(77, 13)
        Me.lblEqtIssuedSize.TabIndex = 9
        Me.lblEqtIssuedSize.Text = "lblEqtIssuedSize"
        '
        'lblEqtDesc
        '
        Me.lblEqtDesc.Location = New System.Drawing.Point(75, 94)
        Me.lblEqtDesc.Name = "lblEqtDesc"
        Me.lblEqtDesc.Size = New System.Drawing.Size(49, 13)
        Me.lblEqtDesc.TabIndex = 7
        Me.lblEqtDesc.Text = "lblEqtDesc"
        '
        'lblEqtStockName
        '
        Me.lblEqtStockName.Location = New System.Drawing.Point(75, 68)
        Me.lblEqtStockName.Name = "lblEqtStockName"
        Me.lblEqtStockName.Size = New System.Drawing.Size(79, 13)
        Me.lblEqtStockName.TabIndex = 5
        Me.lblEqtStockName.Text = "lblEqtStockName"
        '
        'lblEqtStokCode
        '
        Me.lblEqtStokCode.Location = New System.Drawing.Point(75, 42)
        Me.lblEqtStokCode.Name = "lblEqtStokCode"
        Me.lblEqtStokCode.Size = New System.Drawing.Size(72, 13)
        Me.lblEqtStokCode.TabIndex = 2
        Me.lblEqtStokCode.Text = "lblEqtStokCode"
        '
        'CashMainPage
        '
        Me.CashMainPage.Controls.Add(Me.gcCashMain)
        Me.CashMainPage.DescriptionText = ""
        Me.CashMainPage.Name = "CashMainPage"
        Me.CashMainPage.Size = New System.Drawing.Size(795, 443)
        Me.CashMainPage.Text = "CashMainPageText"
        '
        'gcCashMain
        '
        Me.gcCashMain.Controls.Add(Me.cmbCshValMethod)
        Me.gcCashMain.Controls.Add(Me.lblCashValMethod)
        Me.gcCashMain.Controls.Add(Me.lblCashComplianceAssetClass)
        Me.gcCashMain.Controls.Add(Me.CmbCshComplianceAssetClass)
        Me.gcCashMain.Controls.Add(Me.CmbCshStockCycle)
        Me.gcCashMain.Controls.Add(Me.txtWithHoldingTax)
        Me.gcCashMain.Controls.Add(Me.lblCashDecla)
        Me.gcCashMain.Controls.Add(Me.CmbCshDecla)
        Me.gcCashMain.Controls.Add(Me.lblCashIDSource)
        Me.gcCashMain.Controls.Add(Me.CmbCshIDSource)
        Me.gcCashMain.Controls.Add(Me.lblCashWithHoldingTax)
        Me.gcCashMain.Controls.Add(Me.calCshRebatableRate)
        Me.gcCashMain.Controls.Add(Me.lblCashRebateRate)
        Me.gcCashMain.Controls.Add(Me.CmbCshRebatableFlag)
        Me.gcCashMain.Controls.Add(Me.lblCashRebateFlag)
        Me.gcCashMain.Controls.Add(Me.CmbCshCountryID)
        Me.gcCashMain.Controls.Add(Me.CmbCshAssetClass)
        Me.gcCashMain.Controls.Add(Me.CmbCshAccType)
        Me.gcCashMain.Controls.Add(Me.CmbCshCP)
        Me.gcCashMain.Controls.Add(Me.CmbCshCurCode)
        Me.gcCashMain.Controls.Add(Me.CmbCshType)
        Me.gcCashMain.Controls.Add(Me.CmbCshListedTrade)
        Me.gcCashMain.Controls.Add(Me.lblCashListed)
        Me.gcCashMain.Controls.Add(Me.CmbCshBasis)
        Me.gcCashMain.Controls.Add(Me.CmbCshFBank)
        Me.gcCashMain.Controls.Add(Me.CmbCshIslamic)
        Me.gcCashMain.Controls.Add(Me.lblCashISINCode)
        Me.gcCashMain.Controls.Add(Me.txtCshISINCode)
        Me.gcCashMain.Controls.Add(Me.lblCashStockCycle)
        Me.gcCashMain.Controls.Add(Me.lblCashBasis)
        Me.gcCashMain.Controls.Add(Me.lblCashForBank)
        Me.gcCashMain.Controls.Add(Me.lblCashIslamic)
        Me.gcCashMain.Controls.Add(Me.lblCashCountryID)
        Me.gcCashMain.Controls.Add(Me.lblCashAssetClass)
        Me.gcCashMain.Controls.Add(Me.lblCashAccType)
        Me.gcCashMain.Controls.Add(Me.lblCashType)
        Me.gcCashMain.Controls.Add(Me.txtCshType)
        Me.gcCashMain.Controls.Add(Me.lblCashCurrency)
        Me.gcCashMain.Controls.Add(Me.txtCshCurCode)
        Me.gcCashMain.Controls.Add(Me.lblCashCPCode)
        Me.gcCashMain.Controls.Add(Me.txtCshCPCode)
        Me.gcCashMain.Controls.Add(Me.lblCashDesc)
        Me.gcCashMain.Controls.Add(Me.txtCshDescription)
        Me.gcCashMain.Controls.Add(Me.txtCshStockName)
        Me.gcCashMain.Controls.Add(Me.lblCashStockName)
        Me.gcCashMain.Controls.Add(Me.lblCashStockCode)
        Me.gcCashMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcCashMain.Location = New System.Drawing.Point(0, 0)
        Me.gcCashMain.Name = "gcCashMain"
        Me.gcCashMain.Size = New System.Drawing.Size(795, 443)
        Me.gcCashMain.TabIndex = 0
        Me.gcCashMain.Text = "gcCashMain"
        '
        'cmbCshValMethod
        '
        Me.cmbCshValMethod.Location = New System.Drawing.Point(573, 145)
        Me.cmbCshValMethod.Name = "cmbCshValMethod"
        Me.cmbCshValMethod.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbCshValMethod.Properties.Appearance.Options.UseBackColor = True
        Me.cmbCshValMethod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Redo)})
        Me.cmbCshValMethod.Properties.DropDownRows = 8
        Me.cmbCshValMethod.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbCshValMethod.Properties.HotTrackItems = False
        Me.cmbCshValMethod.Properties.NullText = ""
        Me.cmbCshValMethod.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbCshValMethod.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbCshValMethod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
    End Sub

End Class
