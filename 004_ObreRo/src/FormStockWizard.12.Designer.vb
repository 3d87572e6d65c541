Partial Class FormStockWizard
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormStockWizard))
        Dim ConditionValidationRule16 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule17 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule18 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule19 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.cmbFwdAccType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.cmbFwdAccType.Properties.DropDownRows = 8
        Me.cmbFwdAccType.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFwdAccType.Properties.HotTrackItems = False
        Me.cmbFwdAccType.Properties.NullText = ""
        Me.cmbFwdAccType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbFwdAccType.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbFwdAccType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFwdAccType.Size = New System.Drawing.Size(150, 20)
        Me.cmbFwdAccType.TabIndex = 12
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.cmbFwdAccType, ConditionValidationRule1)
        '
        'cmbFwdAssetClass
        '
        Me.cmbFwdAssetClass.Location = New System.Drawing.Point(222, 216)
        Me.cmbFwdAssetClass.Name = "cmbFwdAssetClass"
        Me.cmbFwdAssetClass.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFwdAssetClass.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFwdAssetClass.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.cmbFwdAssetClass.Properties.DropDownRows = 8
        Me.cmbFwdAssetClass.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFwdAssetClass.Properties.HotTrackItems = False
        Me.cmbFwdAssetClass.Properties.NullText = ""
        Me.cmbFwdAssetClass.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbFwdAssetClass.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbFwdAssetClass.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFwdAssetClass.Size = New System.Drawing.Size(150, 20)
        Me.cmbFwdAssetClass.TabIndex = 10
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.cmbFwdAssetClass, ConditionValidationRule2)
        '
        'CalcFwdRebateRate
        '
        Me.CalcFwdRebateRate.Location = New System.Drawing.Point(553, 268)
        Me.CalcFwdRebateRate.Name = "CalcFwdRebateRate"
        Me.CalcFwdRebateRate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CalcFwdRebateRate.Properties.Appearance.Options.UseBackColor = True
        Me.CalcFwdRebateRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcFwdRebateRate.Size = New System.Drawing.Size(150, 20)
        Me.CalcFwdRebateRate.TabIndex = 22
        '
        'lblFwdRebatableRate
        '
        Me.lblFwdRebatableRate.Location = New System.Drawing.Point(432, 271)
        Me.lblFwdRebatableRate.Name = "lblFwdRebatableRate"
        Me.lblFwdRebatableRate.Size = New System.Drawing.Size(102, 13)
        Me.lblFwdRebatableRate.TabIndex = 66
        Me.lblFwdRebatableRate.Text = "lblFwdRebatableRate"
        '
        'cmbFwdRebatableFlag
        '
        Me.cmbFwdRebatableFlag.Location = New System.Drawing.Point(553, 242)
        Me.cmbFwdRebatableFlag.Name = "cmbFwdRebatableFlag"
        Me.cmbFwdRebatableFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFwdRebatableFlag.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFwdRebatableFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFwdRebatableFlag.Size = New System.Drawing.Size(125, 20)
        Me.cmbFwdRebatableFlag.TabIndex = 21
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.cmbFwdRebatableFlag, ConditionValidationRule3)
        '
        'lblFwdRebatableFlag
        '
        Me.lblFwdRebatableFlag.Location = New System.Drawing.Point(432, 245)
        Me.lblFwdRebatableFlag.Name = "lblFwdRebatableFlag"
        Me.lblFwdRebatableFlag.Size = New System.Drawing.Size(99, 13)
        Me.lblFwdRebatableFlag.TabIndex = 65
        Me.lblFwdRebatableFlag.Text = "lblFwdRebatableFlag"
        '
        'cmbFwdStockCurr
        '
        Me.cmbFwdStockCurr.Location = New System.Drawing.Point(222, 320)
        Me.cmbFwdStockCurr.Name = "cmbFwdStockCurr"
        Me.cmbFwdStockCurr.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFwdStockCurr.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFwdStockCurr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.cmbFwdStockCurr.Properties.DropDownRows = 8
        Me.cmbFwdStockCurr.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFwdStockCurr.Properties.HotTrackItems = False
        Me.cmbFwdStockCurr.Properties.NullText = ""
        Me.cmbFwdStockCurr.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbFwdStockCurr.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbFwdStockCurr.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFwdStockCurr.Size = New System.Drawing.Size(150, 20)
        Me.cmbFwdStockCurr.TabIndex = 14
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.cmbFwdStockCurr, ConditionValidationRule4)
        '
        'cmbFwdCPCode
        '
        Me.cmbFwdCPCode.Location = New System.Drawing.Point(222, 190)
        Me.cmbFwdCPCode.Name = "cmbFwdCPCode"
        Me.cmbFwdCPCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFwdCPCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFwdCPCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.cmbFwdCPCode.Properties.DropDownRows = 8
        Me.cmbFwdCPCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFwdCPCode.Properties.HotTrackItems = False
        Me.cmbFwdCPCode.Properties.NullText = ""
        Me.cmbFwdCPCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbFwdCPCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbFwdCPCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFwdCPCode.Size = New System.Drawing.Size(150, 20)
        Me.cmbFwdCPCode.TabIndex = 9
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.cmbFwdCPCode, ConditionValidationRule5)
        '
        'lblFwdISINCode
        '
        Me.lblFwdISINCode.Location = New System.Drawing.Point(432, 297)
        Me.lblFwdISINCode.Name = "lblFwdISINCode"
        Me.lblFwdISINCode.Size = New System.Drawing.Size(76, 13)
        Me.lblFwdISINCode.TabIndex = 67
        Me.lblFwdISINCode.Text = "lblFwdISINCode"
        '
        'txtFwdISINCode
        '
        Me.txtFwdISINCode.EditValue = ""
        Me.txtFwdISINCode.Location = New System.Drawing.Point(553, 294)
        Me.txtFwdISINCode.Name = "txtFwdISINCode"
        Me.txtFwdISINCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtFwdISINCode.Properties.Appearance.Options.UseBackColor = True
        Me.txtFwdISINCode.Size = New System.Drawing.Size(150, 20)
        Me.txtFwdISINCode.TabIndex = 23
        '
        'cmbFwdIslamicFlag
        '
        Me.cmbFwdIslamicFlag.Location = New System.Drawing.Point(553, 190)
        Me.cmbFwdIslamicFlag.Name = "cmbFwdIslamicFlag"
        Me.cmbFwdIslamicFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFwdIslamicFlag.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFwdIslamicFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFwdIslamicFlag.Size = New System.Drawing.Size(125, 20)
        Me.cmbFwdIslamicFlag.TabIndex = 19
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.cmbFwdIslamicFlag, ConditionValidationRule6)
        '
        'lblFwdIslamicFlag
        '
        Me.lblFwdIslamicFlag.Location = New System.Drawing.Point(432, 193)
        Me.lblFwdIslamicFlag.Name = "lblFwdIslamicFlag"
        Me.lblFwdIslamicFlag.Size = New System.Drawing.Size(82, 13)
        Me.lblFwdIslamicFlag.TabIndex = 64
        Me.lblFwdIslamicFlag.Text = "lblFwdIslamicFlag"
        '
        'lblFwdListed
        '
        Me.lblFwdListed.Location = New System.Drawing.Point(432, 167)
        Me.lblFwdListed.Name = "lblFwdListed"
        Me.lblFwdListed.Size = New System.Drawing.Size(58, 13)
        Me.lblFwdListed.TabIndex = 63
        Me.lblFwdListed.Text = "lblFwdListed"
        '
        'cmbFwdListed
        '
        Me.cmbFwdListed.Location = New System.Drawing.Point(553, 164)
        Me.cmbFwdListed.Name = "cmbFwdListed"
        Me.cmbFwdListed.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFwdListed.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFwdListed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFwdListed.Size = New System.Drawing.Size(125, 20)
        Me.cmbFwdListed.TabIndex = 18
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.cmbFwdListed, ConditionValidationRule7)
        '
        'lblFwdStockCycle
        '
        Me.lblFwdStockCycle.Location = New System.Drawing.Point(75, 375)
        Me.lblFwdStockCycle.Name = "lblFwdStockCycle"
        Me.lblFwdStockCycle.Size = New System.Drawing.Size(82, 13)
        Me.lblFwdStockCycle.TabIndex = 62
        Me.lblFwdStockCycle.Text = "lblFwdStockCycle"
        '
        'lblFwdCountryID
        '
        Me.lblFwdCountryID.Location = New System.Drawing.Point(75, 297)
        Me.lblFwdCountryID.Name = "lblFwdCountryID"
        Me.lblFwdCountryID.Size = New System.Drawing.Size(80, 13)
        Me.lblFwdCountryID.TabIndex = 58
        Me.lblFwdCountryID.Text = "lblFwdCountryID"
        '
        'lblFwdAssetClass
        '
        Me.lblFwdAssetClass.Location = New System.Drawing.Point(75, 219)
        Me.lblFwdAssetClass.Name = "lblFwdAssetClass"
        Me.lblFwdAssetClass.Size = New System.Drawing.Size(82, 13)
        Me.lblFwdAssetClass.TabIndex = 56
        Me.lblFwdAssetClass.Text = "lblFwdAssetClass"
        '
        'lblFwdAccType
        '
        Me.lblFwdAccType.Location = New System.Drawing.Point(75, 271)
        Me.lblFwdAccType.Name = "lblFwdAccType"
        Me.lblFwdAccType.Size = New System.Drawing.Size(71, 13)
        Me.lblFwdAccType.TabIndex = 57
        Me.lblFwdAccType.Text = "lblFwdAccType"
        '
        'lblFwdExchange
        '
        Me.lblFwdExchange.Location = New System.Drawing.Point(75, 349)
        Me.lblFwdExchange.Name = "lblFwdExchange"
        Me.lblFwdExchange.Size = New System.Drawing.Size(77, 13)
        Me.lblFwdExchange.TabIndex = 60
        Me.lblFwdExchange.Text = "lblFwdExchange"
        '
        'lblFwdStockCurrency
        '
        Me.lblFwdStockCurrency.Location = New System.Drawing.Point(75, 323)
        Me.lblFwdStockCurrency.Name = "lblFwdStockCurrency"
        Me.lblFwdStockCurrency.Size = New System.Drawing.Size(100, 13)
        Me.lblFwdStockCurrency.TabIndex = 59
        Me.lblFwdStockCurrency.Text = "lblFwdStockCurrency"
        '
        'lblFwdCPCode
        '
        Me.lblFwdCPCode.Location = New System.Drawing.Point(75, 193)
        Me.lblFwdCPCode.Name = "lblFwdCPCode"
        Me.lblFwdCPCode.Size = New System.Drawing.Size(68, 13)
        Me.lblFwdCPCode.TabIndex = 61
        Me.lblFwdCPCode.Text = "lblFwdCPCode"
        '
        'PageDuplicate
        '
        Me.PageDuplicate.Controls.Add(Me.gcDupNew)
        Me.PageDuplicate.Controls.Add(Me.gcDupOrigin)
        Me.PageDuplicate.Controls.Add(Me.PanelControl1)
        Me.PageDuplicate.DescriptionText = ""
        Me.PageDuplicate.Name = "PageDuplicate"
        Me.PageDuplicate.Size = New System.Drawing.Size(795, 443)
        Me.PageDuplicate.Text = "PageDuplicate"
        '
        'gcDupNew
        '
        Me.gcDupNew.Controls.Add(Me.pcDupNewCshCode)
        Me.gcDupNew.Controls.Add(Me.lblDupNewCodeStatus)
        Me.gcDupNew.Controls.Add(Me.TxtDupNewDesc)
        Me.gcDupNew.Controls.Add(Me.TxtDupNewName)
        Me.gcDupNew.Controls.Add(Me.TxtDupNewCode)
        Me.gcDupNew.Controls.Add(Me.LblDupNewCode)
        Me.gcDupNew.Controls.Add(Me.LblDupNewDesc)
        Me.gcDupNew.Controls.Add(Me.LblDupNewName)
        Me.gcDupNew.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcDupNew.Location = New System.Drawing.Point(357, 0)
        Me.gcDupNew.Name = "gcDupNew"
        Me.gcDupNew.Size = New System.Drawing.Size(438, 300)
        Me.gcDupNew.TabIndex = 1
        Me.gcDupNew.Text = "gcDupTarget"
        '
        'pcDupNewCshCode
        '
        Me.pcDupNewCshCode.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pcDupNewCshCode.Controls.Add(Me.cmbDupNewCshType)
        Me.pcDupNewCshCode.Controls.Add(Me.LblDupNewCsh)
        Me.pcDupNewCshCode.Controls.Add(Me.cmbDupNewCshCurr)
        Me.pcDupNewCshCode.Controls.Add(Me.cmbDupNewCshCP)
        Me.pcDupNewCshCode.Location = New System.Drawing.Point(6, 29)
        Me.pcDupNewCshCode.Name = "pcDupNewCshCode"
        Me.pcDupNewCshCode.Size = New System.Drawing.Size(427, 26)
        Me.pcDupNewCshCode.TabIndex = 0
        '
        'cmbDupNewCshType
        '
        Me.cmbDupNewCshType.Location = New System.Drawing.Point(107, 3)
        Me.cmbDupNewCshType.Name = "cmbDupNewCshType"
        Me.cmbDupNewCshType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbDupNewCshType.Properties.Appearance.Options.UseBackColor = True
        Me.cmbDupNewCshType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.cmbDupNewCshType.Properties.DropDownRows = 8
        Me.cmbDupNewCshType.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbDupNewCshType.Properties.HotTrackItems = False
        Me.cmbDupNewCshType.Properties.NullText = ""
        Me.cmbDupNewCshType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbDupNewCshType.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbDupNewCshType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbDupNewCshType.Size = New System.Drawing.Size(100, 20)
        Me.cmbDupNewCshType.TabIndex = 1
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.dvpDupCshExclCP.SetValidationRule(Me.cmbDupNewCshType, ConditionValidationRule8)
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.dvpDupCSH.SetValidationRule(Me.cmbDupNewCshType, ConditionValidationRule9)
        '
        'LblDupNewCsh
        '
        Me.LblDupNewCsh.Location = New System.Drawing.Point(12, 6)
        Me.LblDupNewCsh.Name = "LblDupNewCsh"
        Me.LblDupNewCsh.Size = New System.Drawing.Size(71, 13)
        Me.LblDupNewCsh.TabIndex = 1029
        Me.LblDupNewCsh.Text = "LblDupNewCsh"
        '
        'cmbDupNewCshCurr
        '
        Me.cmbDupNewCshCurr.Location = New System.Drawing.Point(213, 3)
        Me.cmbDupNewCshCurr.Name = "cmbDupNewCshCurr"
        Me.cmbDupNewCshCurr.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbDupNewCshCurr.Properties.Appearance.Options.UseBackColor = True
        Me.cmbDupNewCshCurr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.cmbDupNewCshCurr.Properties.DropDownRows = 8
        Me.cmbDupNewCshCurr.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbDupNewCshCurr.Properties.HotTrackItems = False
        Me.cmbDupNewCshCurr.Properties.NullText = ""
        Me.cmbDupNewCshCurr.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbDupNewCshCurr.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbDupNewCshCurr.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbDupNewCshCurr.Size = New System.Drawing.Size(100, 20)
        Me.cmbDupNewCshCurr.TabIndex = 2
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule10.ErrorText = "This value is not valid"
        Me.dvpDupCshExclCP.SetValidationRule(Me.cmbDupNewCshCurr, ConditionValidationRule10)
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule11.ErrorText = "This value is not valid"
        Me.dvpDupCSH.SetValidationRule(Me.cmbDupNewCshCurr, ConditionValidationRule11)
        '
        'cmbDupNewCshCP
        '
        Me.cmbDupNewCshCP.Location = New System.Drawing.Point(319, 3)
        Me.cmbDupNewCshCP.Name = "cmbDupNewCshCP"
        Me.cmbDupNewCshCP.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbDupNewCshCP.Properties.Appearance.Options.UseBackColor = True
        Me.cmbDupNewCshCP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.cmbDupNewCshCP.Properties.DropDownRows = 8
        Me.cmbDupNewCshCP.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbDupNewCshCP.Properties.HotTrackItems = False
        Me.cmbDupNewCshCP.Properties.NullText = ""
        Me.cmbDupNewCshCP.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbDupNewCshCP.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbDupNewCshCP.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbDupNewCshCP.Size = New System.Drawing.Size(100, 20)
        Me.cmbDupNewCshCP.TabIndex = 3
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "This value is not valid"
        Me.dvpDupCSH.SetValidationRule(Me.cmbDupNewCshCP, ConditionValidationRule12)
        '
        'lblDupNewCodeStatus
        '
        Me.lblDupNewCodeStatus.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblDupNewCodeStatus.Appearance.Image = My.Resources.Resources.Fendaren_Indicator_Yes
        Me.lblDupNewCodeStatus.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDupNewCodeStatus.Appearance.Options.UseForeColor = True
        Me.lblDupNewCodeStatus.Appearance.Options.UseImage = True
        Me.lblDupNewCodeStatus.Appearance.Options.UseImageAlign = True
        Me.lblDupNewCodeStatus.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.lblDupNewCodeStatus.Location = New System.Drawing.Point(269, 60)
        Me.lblDupNewCodeStatus.Name = "lblDupNewCodeStatus"
        Me.lblDupNewCodeStatus.Size = New System.Drawing.Size(21, 16)
        Me.lblDupNewCodeStatus.TabIndex = 1025
        Me.lblDupNewCodeStatus.Text = "-"
        Me.lblDupNewCodeStatus.Visible = False
        '
        'TxtDupNewDesc
        '
        Me.TxtDupNewDesc.Location = New System.Drawing.Point(113, 110)
        Me.TxtDupNewDesc.Name = "TxtDupNewDesc"
        Me.TxtDupNewDesc.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtDupNewDesc.Properties.Appearance.Options.UseBackColor = True
        Me.TxtDupNewDesc.Properties.MaxLength = 70
        Me.TxtDupNewDesc.Size = New System.Drawing.Size(256, 20)
        Me.TxtDupNewDesc.TabIndex = 3
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule13.ErrorText = "This value is not valid"
        Me.dvpDuplicate.SetValidationRule(Me.TxtDupNewDesc, ConditionValidationRule13)
        '
        'TxtDupNewName
        '
        Me.TxtDupNewName.Location = New System.Drawing.Point(113, 84)
        Me.TxtDupNewName.Name = "TxtDupNewName"
        Me.TxtDupNewName.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtDupNewName.Properties.Appearance.Options.UseBackColor = True
        Me.TxtDupNewName.Properties.MaxLength = 50
        Me.TxtDupNewName.Size = New System.Drawing.Size(256, 20)
        Me.TxtDupNewName.TabIndex = 2
        ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule14.ErrorText = "This value is not valid"
        Me.dvpDuplicate.SetValidationRule(Me.TxtDupNewName, ConditionValidationRule14)
        '
        'TxtDupNewCode
        '
        Me.TxtDupNewCode.Location = New System.Drawing.Point(113, 58)
        Me.TxtDupNewCode.Name = "TxtDupNewCode"
        Me.TxtDupNewCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtDupNewCode.Properties.Appearance.Options.UseBackColor = True
        Me.TxtDupNewCode.Properties.MaxLength = 50
        Me.TxtDupNewCode.Size = New System.Drawing.Size(150, 20)
        Me.TxtDupNewCode.TabIndex = 1
        ConditionValidationRule15.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule15.ErrorText = "This value is not valid"
        Me.dvpDuplicate.SetValidationRule(Me.TxtDupNewCode, ConditionValidationRule15)
        '
        'LblDupNewCode
        '
        Me.LblDupNewCode.Location = New System.Drawing.Point(18, 61)
        Me.LblDupNewCode.Name = "LblDupNewCode"
        Me.LblDupNewCode.Size = New System.Drawing.Size(78, 13)
        Me.LblDupNewCode.TabIndex = 1024
        Me.LblDupNewCode.Text = "LblDupNewCode"
        '
        'LblDupNewDesc
        '
        Me.LblDupNewDesc.Location = New System.Drawing.Point(18, 113)
        Me.LblDupNewDesc.Name = "LblDupNewDesc"
        Me.LblDupNewDesc.Size = New System.Drawing.Size(76, 13)
        Me.LblDupNewDesc.TabIndex = 1023
        Me.LblDupNewDesc.Text = "LblDupNewDesc"
        '
        'LblDupNewName
        '
        Me.LblDupNewName.Location = New System.Drawing.Point(18, 87)
        Me.LblDupNewName.Name = "LblDupNewName"
        Me.LblDupNewName.Size = New System.Drawing.Size(80, 13)
        Me.LblDupNewName.TabIndex = 1022
        Me.LblDupNewName.Text = "LblDupNewName"
        '
        'gcDupOrigin
        '
        Me.gcDupOrigin.Controls.Add(Me.TxtDupOriDesc)
        Me.gcDupOrigin.Controls.Add(Me.TxtDupOriName)
        Me.gcDupOrigin.Controls.Add(Me.TxtDupOriCode)
        Me.gcDupOrigin.Controls.Add(Me.LblDupOriCode)
        Me.gcDupOrigin.Controls.Add(Me.LblDupOriDesc)
        Me.gcDupOrigin.Controls.Add(Me.LblDupOriName)
        Me.gcDupOrigin.Dock = System.Windows.Forms.DockStyle.Left
        Me.gcDupOrigin.Location = New System.Drawing.Point(0, 0)
        Me.gcDupOrigin.Name = "gcDupOrigin"
        Me.gcDupOrigin.Size = New System.Drawing.Size(357, 300)
        Me.gcDupOrigin.TabIndex = 0
        Me.gcDupOrigin.Text = "gcDupOrigin"
        '
        'TxtDupOriDesc
        '
        Me.TxtDupOriDesc.Enabled = False
        Me.TxtDupOriDesc.Location = New System.Drawing.Point(103, 110)
        Me.TxtDupOriDesc.Name = "TxtDupOriDesc"
        Me.TxtDupOriDesc.Size = New System.Drawing.Size(229, 20)
        Me.TxtDupOriDesc.TabIndex = 1027
        '
        'TxtDupOriName
        '
        Me.TxtDupOriName.Enabled = False
        Me.TxtDupOriName.Location = New System.Drawing.Point(103, 84)
        Me.TxtDupOriName.Name = "TxtDupOriName"
        Me.TxtDupOriName.Size = New System.Drawing.Size(229, 20)
        Me.TxtDupOriName.TabIndex = 1026
        '
        'TxtDupOriCode
        '
        Me.TxtDupOriCode.Enabled = False
        Me.TxtDupOriCode.Location = New System.Drawing.Point(103, 58)
        Me.TxtDupOriCode.Name = "TxtDupOriCode"
        Me.TxtDupOriCode.Size = New System.Drawing.Size(150, 20)
        Me.TxtDupOriCode.TabIndex = 1025
        '
        'LblDupOriCode
        '
        Me.LblDupOriCode.Location = New System.Drawing.Point(17, 61)
        Me.LblDupOriCode.Name = "LblDupOriCode"
        Me.LblDupOriCode.Size = New System.Drawing.Size(71, 13)
        Me.LblDupOriCode.TabIndex = 1024
        Me.LblDupOriCode.Text = "LblDupOriCode"
        '
        'LblDupOriDesc
        '
        Me.LblDupOriDesc.Location = New System.Drawing.Point(17, 113)
        Me.LblDupOriDesc.Name = "LblDupOriDesc"
        Me.LblDupOriDesc.Size = New System.Drawing.Size(69, 13)
        Me.LblDupOriDesc.TabIndex = 1023
        Me.LblDupOriDesc.Text = "LblDupOriDesc"
        '
        'LblDupOriName
        '
        Me.LblDupOriName.Location = New System.Drawing.Point(17, 87)
        Me.LblDupOriName.Name = "LblDupOriName"
        Me.LblDupOriName.Size = New System.Drawing.Size(73, 13)
        Me.LblDupOriName.TabIndex = 1022
        Me.LblDupOriName.Text = "LblDupOriName"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.mmMessage)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 300)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(795, 143)
        Me.PanelControl1.TabIndex = 2
        '
        'mmMessage
        '
        Me.mmMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mmMessage.EditValue = resources.GetString("mmMessage.EditValue")
        Me.mmMessage.Location = New System.Drawing.Point(2, 2)
        Me.mmMessage.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.mmMessage.Name = "mmMessage"
        Me.mmMessage.Properties.ReadOnly = True
        Me.mmMessage.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.mmMessage.Size = New System.Drawing.Size(791, 139)
        Me.mmMessage.TabIndex = 10
        '
        'BondP3
        '
        Me.BondP3.Controls.Add(Me.gcBondPG3Floater)
        Me.BondP3.Controls.Add(Me.gcBondPG3Inflation)
        Me.BondP3.DescriptionText = ""
        Me.BondP3.Name = "BondP3"
        Me.BondP3.Size = New System.Drawing.Size(795, 443)
        Me.BondP3.Text = "BondP3Text"
        '
        'gcBondPG3Floater
        '
        Me.gcBondPG3Floater.Controls.Add(Me.txtBndSpread)
        Me.gcBondPG3Floater.Controls.Add(Me.lblBndSpread)
        Me.gcBondPG3Floater.Controls.Add(Me.CmbVariationType)
        Me.gcBondPG3Floater.Controls.Add(Me.LblVariationType)
        Me.gcBondPG3Floater.Controls.Add(Me.CmbBNDBenchmark)
        Me.gcBondPG3Floater.Controls.Add(Me.LblBenchmark)
        Me.gcBondPG3Floater.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcBondPG3Floater.Location = New System.Drawing.Point(0, 217)
        Me.gcBondPG3Floater.Name = "gcBondPG3Floater"
        Me.gcBondPG3Floater.Size = New System.Drawing.Size(795, 226)
        Me.gcBondPG3Floater.TabIndex = 2
        Me.gcBondPG3Floater.Text = "gcBondPG3Floater"
        '
        'txtBndSpread
        '
        Me.txtBndSpread.EditValue = "0"
        Me.txtBndSpread.Location = New System.Drawing.Point(208, 83)
        Me.txtBndSpread.Name = "txtBndSpread"
        Me.txtBndSpread.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtBndSpread.Properties.Appearance.Options.UseBackColor = True
        Me.txtBndSpread.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.txtBndSpread.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtBndSpread.Size = New System.Drawing.Size(130, 20)
        Me.txtBndSpread.TabIndex = 36
        ConditionValidationRule16.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule16.ErrorText = "This value is not valid"
        Me.dvpBndP2.SetValidationRule(Me.txtBndSpread, ConditionValidationRule16)
        '
        'lblBndSpread
        '
        Me.lblBndSpread.Location = New System.Drawing.Point(45, 86)
        Me.lblBndSpread.Name = "lblBndSpread"
        Me.lblBndSpread.Size = New System.Drawing.Size(62, 13)
        Me.lblBndSpread.TabIndex = 37
        Me.lblBndSpread.Text = "lblBndSpread"
        '
        'CmbVariationType
        '
        Me.CmbVariationType.Location = New System.Drawing.Point(208, 49)
        Me.CmbVariationType.Name = "CmbVariationType"
        Me.CmbVariationType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbVariationType.Properties.Appearance.Options.UseBackColor = True
        Me.CmbVariationType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbVariationType.Size = New System.Drawing.Size(130, 20)
        Me.CmbVariationType.TabIndex = 35
        ConditionValidationRule17.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule17.ErrorText = "This value is not valid"
        Me.dvpBndP3.SetValidationRule(Me.CmbVariationType, ConditionValidationRule17)
        '
        'LblVariationType
        '
        Me.LblVariationType.Location = New System.Drawing.Point(45, 51)
        Me.LblVariationType.Name = "LblVariationType"
        Me.LblVariationType.Size = New System.Drawing.Size(79, 13)
        Me.LblVariationType.TabIndex = 34
        Me.LblVariationType.Text = "LblVariationType"
        '
        'CmbBNDBenchmark
        '
        Me.CmbBNDBenchmark.Location = New System.Drawing.Point(208, 118)
        Me.CmbBNDBenchmark.Name = "CmbBNDBenchmark"
        Me.CmbBNDBenchmark.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbBNDBenchmark.Properties.Appearance.Options.UseBackColor = True
        Me.CmbBNDBenchmark.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbBNDBenchmark.Properties.DropDownRows = 8
        Me.CmbBNDBenchmark.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbBNDBenchmark.Properties.HotTrackItems = False
        Me.CmbBNDBenchmark.Properties.NullText = ""
        Me.CmbBNDBenchmark.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbBNDBenchmark.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbBNDBenchmark.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbBNDBenchmark.Size = New System.Drawing.Size(150, 20)
        Me.CmbBNDBenchmark.TabIndex = 0
        ConditionValidationRule18.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule18.ErrorText = "This value is not valid"
        Me.dvpBndP3.SetValidationRule(Me.CmbBNDBenchmark, ConditionValidationRule18)
        '
        'LblBenchmark
        '
        Me.LblBenchmark.Location = New System.Drawing.Point(45, 121)
        Me.LblBenchmark.Name = "LblBenchmark"
        Me.LblBenchmark.Size = New System.Drawing.Size(65, 13)
        Me.LblBenchmark.TabIndex = 2
        Me.LblBenchmark.Text = "LblBenchmark"
        '
        'gcBondPG3Inflation
        '
        Me.gcBondPG3Inflation.Controls.Add(Me.LblBNDBaseIVal)
        Me.gcBondPG3Inflation.Controls.Add(Me.TxtBNDBaseIVal)
        Me.gcBondPG3Inflation.Controls.Add(Me.CMBBNDIndexCalcCode)
        Me.gcBondPG3Inflation.Controls.Add(Me.LblIndexCalcCode)
        Me.gcBondPG3Inflation.Controls.Add(Me.CMBBndIndexCode)
        Me.gcBondPG3Inflation.Controls.Add(Me.LblBndIndexCode)
        Me.gcBondPG3Inflation.Controls.Add(Me.CmbIndexType)
        Me.gcBondPG3Inflation.Controls.Add(Me.LblBndIndexType)
        Me.gcBondPG3Inflation.Dock = System.Windows.Forms.DockStyle.Top
        Me.gcBondPG3Inflation.Location = New System.Drawing.Point(0, 0)
        Me.gcBondPG3Inflation.Name = "gcBondPG3Inflation"
        Me.gcBondPG3Inflation.Size = New System.Drawing.Size(795, 217)
        Me.gcBondPG3Inflation.TabIndex = 1
        Me.gcBondPG3Inflation.Text = "gcBondPG3"
        '
        'LblBNDBaseIVal
        '
        Me.LblBNDBaseIVal.Location = New System.Drawing.Point(45, 152)
        Me.LblBNDBaseIVal.Name = "LblBNDBaseIVal"
        Me.LblBNDBaseIVal.Size = New System.Drawing.Size(74, 13)
        Me.LblBNDBaseIVal.TabIndex = 35
        Me.LblBNDBaseIVal.Text = "LblBNDBaseIVal"
        '
        'TxtBNDBaseIVal
        '
        Me.TxtBNDBaseIVal.EditValue = "0"
        Me.TxtBNDBaseIVal.Location = New System.Drawing.Point(208, 150)
        Me.TxtBNDBaseIVal.Name = "TxtBNDBaseIVal"
        Me.TxtBNDBaseIVal.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtBNDBaseIVal.Properties.Appearance.Options.UseBackColor = True
        Me.TxtBNDBaseIVal.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TxtBNDBaseIVal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TxtBNDBaseIVal.Size = New System.Drawing.Size(130, 20)
        Me.TxtBNDBaseIVal.TabIndex = 34
        ConditionValidationRule19.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule19.ErrorText = "This value is not valid"
        Me.dvpBndP2.SetValidationRule(Me.TxtBNDBaseIVal, ConditionValidationRule19)
        '
        'CMBBNDIndexCalcCode
        '
        Me.CMBBNDIndexCalcCode.Location = New System.Drawing.Point(208, 114)
        Me.CMBBNDIndexCalcCode.Name = "CMBBNDIndexCalcCode"
        Me.CMBBNDIndexCalcCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CMBBNDIndexCalcCode.Properties.Appearance.Options.UseBackColor = True
    End Sub
End Class
