Partial Class FormStockWizard
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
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
        Me.calcIRSRebatableRate.TabIndex = 20
        Me.cmbIRSStockCurrency.Location = New System.Drawing.Point(138, 156)
        Me.cmbIRSStockCurrency.Name = "cmbIRSStockCurrency"
        Me.cmbIRSStockCurrency.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbIRSStockCurrency.Properties.Appearance.Options.UseBackColor = True
        Me.cmbIRSStockCurrency.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.cmbIRSStockCurrency.Properties.DropDownRows = 8
        Me.cmbIRSStockCurrency.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbIRSStockCurrency.Properties.HotTrackItems = False
        Me.cmbIRSStockCurrency.Properties.NullText = ""
        Me.cmbIRSStockCurrency.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbIRSStockCurrency.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbIRSStockCurrency.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbIRSStockCurrency.Size = New System.Drawing.Size(150, 20)
        Me.cmbIRSStockCurrency.TabIndex = 12
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpIRS.SetValidationRule(Me.cmbIRSStockCurrency, ConditionValidationRule1)
        Me.cmbIRSRebatableFlag.Location = New System.Drawing.Point(489, 79)
        Me.cmbIRSRebatableFlag.Name = "cmbIRSRebatableFlag"
        Me.cmbIRSRebatableFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbIRSRebatableFlag.Properties.Appearance.Options.UseBackColor = True
        Me.cmbIRSRebatableFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbIRSRebatableFlag.Size = New System.Drawing.Size(150, 20)
        Me.cmbIRSRebatableFlag.TabIndex = 19
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpIRS.SetValidationRule(Me.cmbIRSRebatableFlag, ConditionValidationRule2)
        Me.cmbIRSExchange.Location = New System.Drawing.Point(138, 181)
        Me.cmbIRSExchange.Name = "cmbIRSExchange"
        Me.cmbIRSExchange.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbIRSExchange.Properties.Appearance.Options.UseBackColor = True
        Me.cmbIRSExchange.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.cmbIRSExchange.Properties.DropDownRows = 8
        Me.cmbIRSExchange.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbIRSExchange.Properties.HotTrackItems = False
        Me.cmbIRSExchange.Properties.NullText = ""
        Me.cmbIRSExchange.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbIRSExchange.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbIRSExchange.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbIRSExchange.Size = New System.Drawing.Size(150, 20)
        Me.cmbIRSExchange.TabIndex = 13
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpIRS.SetValidationRule(Me.cmbIRSExchange, ConditionValidationRule3)
        Me.lblIRSRebatableFlag.Location = New System.Drawing.Point(364, 82)
        Me.lblIRSRebatableFlag.Name = "lblIRSRebatableFlag"
        Me.lblIRSRebatableFlag.Size = New System.Drawing.Size(96, 13)
        Me.lblIRSRebatableFlag.TabIndex = 44
        Me.lblIRSRebatableFlag.Text = "lblIRSRebatableFlag"
        Me.lblIRSFixingTenor.Location = New System.Drawing.Point(13, 209)
        Me.lblIRSFixingTenor.Name = "lblIRSFixingTenor"
        Me.lblIRSFixingTenor.Size = New System.Drawing.Size(83, 13)
        Me.lblIRSFixingTenor.TabIndex = 34
        Me.lblIRSFixingTenor.Text = "lblIRSFixingTenor"
        Me.lblIRSMultiplier.Location = New System.Drawing.Point(364, 57)
        Me.lblIRSMultiplier.Name = "lblIRSMultiplier"
        Me.lblIRSMultiplier.Size = New System.Drawing.Size(69, 13)
        Me.lblIRSMultiplier.TabIndex = 43
        Me.lblIRSMultiplier.Text = "lblIRSMultiplier"
        Me.calcIRSMultiplier.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.calcIRSMultiplier.Location = New System.Drawing.Point(489, 54)
        Me.calcIRSMultiplier.Name = "calcIRSMultiplier"
        Me.calcIRSMultiplier.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcIRSMultiplier.Properties.Appearance.Options.UseBackColor = True
        Me.calcIRSMultiplier.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcIRSMultiplier.Properties.Mask.EditMask = "n10"
        Me.calcIRSMultiplier.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calcIRSMultiplier.Size = New System.Drawing.Size(171, 20)
        Me.calcIRSMultiplier.TabIndex = 18
        Me.cmbIRSIslamicFlag.Location = New System.Drawing.Point(489, 29)
        Me.cmbIRSIslamicFlag.Name = "cmbIRSIslamicFlag"
        Me.cmbIRSIslamicFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbIRSIslamicFlag.Properties.Appearance.Options.UseBackColor = True
        Me.cmbIRSIslamicFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbIRSIslamicFlag.Size = New System.Drawing.Size(150, 20)
        Me.cmbIRSIslamicFlag.TabIndex = 17
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpIRS.SetValidationRule(Me.cmbIRSIslamicFlag, ConditionValidationRule4)
        Me.lblIRSListed.Location = New System.Drawing.Point(364, 7)
        Me.lblIRSListed.Name = "lblIRSListed"
        Me.lblIRSListed.Size = New System.Drawing.Size(55, 13)
        Me.lblIRSListed.TabIndex = 38
        Me.lblIRSListed.Text = "lblIRSListed"
        Me.lblIRSIslamicFlag.Location = New System.Drawing.Point(364, 32)
        Me.lblIRSIslamicFlag.Name = "lblIRSIslamicFlag"
        Me.lblIRSIslamicFlag.Size = New System.Drawing.Size(79, 13)
        Me.lblIRSIslamicFlag.TabIndex = 40
        Me.lblIRSIslamicFlag.Text = "lblIRSIslamicFlag"
        Me.cmbIRSListed.Location = New System.Drawing.Point(489, 4)
        Me.cmbIRSListed.Name = "cmbIRSListed"
        Me.cmbIRSListed.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbIRSListed.Properties.Appearance.Options.UseBackColor = True
        Me.cmbIRSListed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbIRSListed.Size = New System.Drawing.Size(150, 20)
        Me.cmbIRSListed.TabIndex = 16
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.dvpIRS.SetValidationRule(Me.cmbIRSListed, ConditionValidationRule5)
        Me.pcIRSCurrPair.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pcIRSCurrPair.Controls.Add(Me.cmbIRSCurrPair)
        Me.pcIRSCurrPair.Controls.Add(Me.lblIRSCurrPair)
        Me.pcIRSCurrPair.Controls.Add(Me.lblIRSRoundCurr)
        Me.pcIRSCurrPair.Controls.Add(Me.cmbIRSRoundCurr)
        Me.pcIRSCurrPair.Location = New System.Drawing.Point(48, 125)
        Me.pcIRSCurrPair.Name = "pcIRSCurrPair"
        Me.pcIRSCurrPair.Size = New System.Drawing.Size(320, 50)
        Me.pcIRSCurrPair.TabIndex = 3
        Me.cmbIRSCurrPair.Location = New System.Drawing.Point(138, 3)
        Me.cmbIRSCurrPair.Name = "cmbIRSCurrPair"
        Me.cmbIRSCurrPair.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbIRSCurrPair.Properties.Appearance.Options.UseBackColor = True
        Me.cmbIRSCurrPair.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.cmbIRSCurrPair.Properties.DropDownRows = 8
        Me.cmbIRSCurrPair.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbIRSCurrPair.Properties.HotTrackItems = False
        Me.cmbIRSCurrPair.Properties.NullText = ""
        Me.cmbIRSCurrPair.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbIRSCurrPair.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbIRSCurrPair.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbIRSCurrPair.Size = New System.Drawing.Size(150, 20)
        Me.cmbIRSCurrPair.TabIndex = 4
        Me.lblIRSCurrPair.Location = New System.Drawing.Point(13, 6)
        Me.lblIRSCurrPair.Name = "lblIRSCurrPair"
        Me.lblIRSCurrPair.Size = New System.Drawing.Size(66, 13)
        Me.lblIRSCurrPair.TabIndex = 16
        Me.lblIRSCurrPair.Text = "lblIRSCurrPair"
        Me.lblIRSRoundCurr.Location = New System.Drawing.Point(13, 31)
        Me.lblIRSRoundCurr.Name = "lblIRSRoundCurr"
        Me.lblIRSRoundCurr.Size = New System.Drawing.Size(79, 13)
        Me.lblIRSRoundCurr.TabIndex = 18
        Me.lblIRSRoundCurr.Text = "lblIRSRoundCurr"
        Me.cmbIRSRoundCurr.Location = New System.Drawing.Point(138, 28)
        Me.cmbIRSRoundCurr.Name = "cmbIRSRoundCurr"
        Me.cmbIRSRoundCurr.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbIRSRoundCurr.Properties.Appearance.Options.UseBackColor = True
        Me.cmbIRSRoundCurr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.cmbIRSRoundCurr.Properties.DropDownRows = 8
        Me.cmbIRSRoundCurr.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbIRSRoundCurr.Properties.HotTrackItems = False
        Me.cmbIRSRoundCurr.Properties.NullText = ""
        Me.cmbIRSRoundCurr.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbIRSRoundCurr.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbIRSRoundCurr.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbIRSRoundCurr.Size = New System.Drawing.Size(150, 20)
        Me.cmbIRSRoundCurr.TabIndex = 5
        Me.lblIRSStockDesc.Location = New System.Drawing.Point(61, 105)
        Me.lblIRSStockDesc.Name = "lblIRSStockDesc"
        Me.lblIRSStockDesc.Size = New System.Drawing.Size(76, 13)
        Me.lblIRSStockDesc.TabIndex = 15
        Me.lblIRSStockDesc.Text = "lblIRSStockDesc"
        Me.lblIRSStockName.Location = New System.Drawing.Point(61, 80)
        Me.lblIRSStockName.Name = "lblIRSStockName"
        Me.lblIRSStockName.Size = New System.Drawing.Size(80, 13)
        Me.lblIRSStockName.TabIndex = 14
        Me.lblIRSStockName.Text = "lblIRSStockName"
        Me.txtIRSStockDesc.Location = New System.Drawing.Point(186, 102)
        Me.txtIRSStockDesc.Name = "txtIRSStockDesc"
        Me.txtIRSStockDesc.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtIRSStockDesc.Properties.Appearance.Options.UseBackColor = True
        Me.txtIRSStockDesc.Size = New System.Drawing.Size(536, 20)
        Me.txtIRSStockDesc.TabIndex = 2
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.dvpIRS.SetValidationRule(Me.txtIRSStockDesc, ConditionValidationRule6)
        Me.txtIRSStockName.Location = New System.Drawing.Point(186, 77)
        Me.txtIRSStockName.Name = "txtIRSStockName"
        Me.txtIRSStockName.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtIRSStockName.Properties.Appearance.Options.UseBackColor = True
        Me.txtIRSStockName.Properties.MaxLength = 50
        Me.txtIRSStockName.Size = New System.Drawing.Size(536, 20)
        Me.txtIRSStockName.TabIndex = 1
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.dvpIRS.SetValidationRule(Me.txtIRSStockName, ConditionValidationRule7)
        Me.LabelControl4.Location = New System.Drawing.Point(248, 58)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl4.TabIndex = 8
        Me.LabelControl4.Text = "*"
        Me.txtIRSType.Location = New System.Drawing.Point(186, 52)
        Me.txtIRSType.Name = "txtIRSType"
        Me.txtIRSType.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtIRSType.Properties.Appearance.Options.UseBackColor = True
        Me.txtIRSType.Properties.ReadOnly = True
        Me.txtIRSType.Size = New System.Drawing.Size(58, 20)
        Me.txtIRSType.TabIndex = 21456
        Me.lblIRSStockCode.Location = New System.Drawing.Point(61, 55)
        Me.lblIRSStockCode.Name = "lblIRSStockCode"
        Me.lblIRSStockCode.Size = New System.Drawing.Size(78, 13)
        Me.lblIRSStockCode.TabIndex = 2
        Me.lblIRSStockCode.Text = "lblIRSStockCode"
        Me.cmbIRSType.Location = New System.Drawing.Point(186, 27)
        Me.cmbIRSType.Name = "cmbIRSType"
        Me.cmbIRSType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbIRSType.Properties.Appearance.Options.UseBackColor = True
        Me.cmbIRSType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbIRSType.Size = New System.Drawing.Size(100, 20)
        Me.cmbIRSType.TabIndex = 0
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.dvpIRS.SetValidationRule(Me.cmbIRSType, ConditionValidationRule8)
        Me.lblIRSType.Location = New System.Drawing.Point(61, 30)
        Me.lblIRSType.Name = "lblIRSType"
        Me.lblIRSType.Size = New System.Drawing.Size(51, 13)
        Me.lblIRSType.TabIndex = 0
        Me.lblIRSType.Text = "lblIRSType"
        Me.PageProperty.Controls.Add(Me.gcProMain)
        Me.PageProperty.DescriptionText = ""
        Me.PageProperty.Name = "PageProperty"
        Me.PageProperty.Size = New System.Drawing.Size(795, 443)
        Me.PageProperty.Text = "PageProperty"
        Me.gcProMain.Controls.Add(Me.lblProInActive)
        Me.gcProMain.Controls.Add(Me.CmbProActive)
        Me.gcProMain.Controls.Add(Me.lblProLocationRating)
        Me.gcProMain.Controls.Add(Me.TxtProLocationRating)
        Me.gcProMain.Controls.Add(Me.lblProLocationCode)
        Me.gcProMain.Controls.Add(Me.TxtProLocationCode)
        Me.gcProMain.Controls.Add(Me.lblProAddress)
        Me.gcProMain.Controls.Add(Me.TxtProAddress)
        Me.gcProMain.Controls.Add(Me.lblProType)
        Me.gcProMain.Controls.Add(Me.CmbProType)
        Me.gcProMain.Controls.Add(Me.lblProCurrency)
        Me.gcProMain.Controls.Add(Me.CmbProCurrency)
        Me.gcProMain.Controls.Add(Me.CmbProCountry)
        Me.gcProMain.Controls.Add(Me.lblProCountry)
        Me.gcProMain.Controls.Add(Me.lblProDesc)
        Me.gcProMain.Controls.Add(Me.TxtProDesc)
        Me.gcProMain.Controls.Add(Me.lblProPropertyName)
        Me.gcProMain.Controls.Add(Me.TxtPropertyName)
        Me.gcProMain.Controls.Add(Me.TxtProStockCode)
        Me.gcProMain.Controls.Add(Me.lblProStockCode)
        Me.gcProMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcProMain.Location = New System.Drawing.Point(0, 0)
        Me.gcProMain.Name = "gcProMain"
        Me.gcProMain.Size = New System.Drawing.Size(795, 443)
        Me.gcProMain.TabIndex = 0
        Me.gcProMain.Text = "gcProMain"
        Me.lblProInActive.Location = New System.Drawing.Point(39, 332)
        Me.lblProInActive.Name = "lblProInActive"
        Me.lblProInActive.Size = New System.Drawing.Size(66, 13)
        Me.lblProInActive.TabIndex = 113
        Me.lblProInActive.Text = "lblProInActive"
        Me.CmbProActive.Location = New System.Drawing.Point(171, 329)
        Me.CmbProActive.Name = "CmbProActive"
        Me.CmbProActive.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbProActive.Properties.Appearance.Options.UseBackColor = True
        Me.CmbProActive.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbProActive.Properties.Items.AddRange(New Object() {"Active", "Inactive"})
        Me.CmbProActive.Size = New System.Drawing.Size(100, 20)
        Me.CmbProActive.TabIndex = 112
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.dvpProperty.SetValidationRule(Me.CmbProActive, ConditionValidationRule9)
        Me.lblProLocationRating.Location = New System.Drawing.Point(39, 306)
        Me.lblProLocationRating.Name = "lblProLocationRating"
        Me.lblProLocationRating.Size = New System.Drawing.Size(97, 13)
        Me.lblProLocationRating.TabIndex = 109
        Me.lblProLocationRating.Text = "lblProLocationRating"
        Me.TxtProLocationRating.Location = New System.Drawing.Point(171, 303)
        Me.TxtProLocationRating.Name = "TxtProLocationRating"
        Me.TxtProLocationRating.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtProLocationRating.Properties.Appearance.Options.UseBackColor = True
        Me.TxtProLocationRating.Size = New System.Drawing.Size(150, 20)
        Me.TxtProLocationRating.TabIndex = 106
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule10.ErrorText = "This value is not valid"
        Me.dvpProperty.SetValidationRule(Me.TxtProLocationRating, ConditionValidationRule10)
        Me.lblProLocationCode.Location = New System.Drawing.Point(39, 280)
        Me.lblProLocationCode.Name = "lblProLocationCode"
        Me.lblProLocationCode.Size = New System.Drawing.Size(91, 13)
        Me.lblProLocationCode.TabIndex = 108
        Me.lblProLocationCode.Text = "lblProLocationCode"
        Me.TxtProLocationCode.Location = New System.Drawing.Point(171, 277)
        Me.TxtProLocationCode.Name = "TxtProLocationCode"
        Me.TxtProLocationCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtProLocationCode.Properties.Appearance.Options.UseBackColor = True
        Me.TxtProLocationCode.Size = New System.Drawing.Size(150, 20)
        Me.TxtProLocationCode.TabIndex = 105
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule11.ErrorText = "This value is not valid"
        Me.dvpProperty.SetValidationRule(Me.TxtProLocationCode, ConditionValidationRule11)
        Me.lblProAddress.Location = New System.Drawing.Point(39, 194)
        Me.lblProAddress.Name = "lblProAddress"
        Me.lblProAddress.Size = New System.Drawing.Size(65, 13)
        Me.lblProAddress.TabIndex = 107
        Me.lblProAddress.Text = "lblProAddress"
        Me.TxtProAddress.Location = New System.Drawing.Point(171, 191)
        Me.TxtProAddress.Name = "TxtProAddress"
        Me.TxtProAddress.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtProAddress.Properties.Appearance.Options.UseBackColor = True
        Me.TxtProAddress.Size = New System.Drawing.Size(325, 80)
        Me.TxtProAddress.TabIndex = 104
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "This value is not valid"
        Me.dvpProperty.SetValidationRule(Me.TxtProAddress, ConditionValidationRule12)
        Me.lblProType.Location = New System.Drawing.Point(39, 168)
        Me.lblProType.Name = "lblProType"
        Me.lblProType.Size = New System.Drawing.Size(50, 13)
        Me.lblProType.TabIndex = 24
        Me.lblProType.Text = "lblProType"
        Me.CmbProType.Location = New System.Drawing.Point(171, 165)
        Me.CmbProType.Name = "CmbProType"
        Me.CmbProType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbProType.Properties.Appearance.Options.UseBackColor = True
        Me.CmbProType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbProType.Properties.DropDownRows = 8
        Me.CmbProType.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbProType.Properties.HotTrackItems = False
        Me.CmbProType.Properties.NullText = ""
        Me.CmbProType.Properties.PopupWidth = 350
        Me.CmbProType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbProType.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbProType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbProType.Size = New System.Drawing.Size(150, 20)
        Me.CmbProType.TabIndex = 23
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule13.ErrorText = "This value is not valid"
        Me.dvpProperty.SetValidationRule(Me.CmbProType, ConditionValidationRule13)
        Me.lblProCurrency.Location = New System.Drawing.Point(39, 142)
        Me.lblProCurrency.Name = "lblProCurrency"
        Me.lblProCurrency.Size = New System.Drawing.Size(70, 13)
        Me.lblProCurrency.TabIndex = 22
        Me.lblProCurrency.Text = "lblProCurrency"
        Me.CmbProCurrency.Location = New System.Drawing.Point(171, 139)
        Me.CmbProCurrency.Name = "CmbProCurrency"
        Me.CmbProCurrency.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbProCurrency.Properties.Appearance.Options.UseBackColor = True
        Me.CmbProCurrency.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbProCurrency.Properties.DropDownRows = 8
        Me.CmbProCurrency.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbProCurrency.Properties.HotTrackItems = False
        Me.CmbProCurrency.Properties.NullText = ""
        Me.CmbProCurrency.Properties.PopupWidth = 350
        Me.CmbProCurrency.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbProCurrency.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbProCurrency.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbProCurrency.Size = New System.Drawing.Size(150, 20)
        Me.CmbProCurrency.TabIndex = 21
        ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule14.ErrorText = "This value is not valid"
        Me.dvpProperty.SetValidationRule(Me.CmbProCurrency, ConditionValidationRule14)
        Me.CmbProCountry.Location = New System.Drawing.Point(171, 113)
        Me.CmbProCountry.Name = "CmbProCountry"
        Me.CmbProCountry.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbProCountry.Properties.Appearance.Options.UseBackColor = True
        Me.CmbProCountry.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbProCountry.Properties.DropDownRows = 8
        Me.CmbProCountry.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbProCountry.Properties.HotTrackItems = False
        Me.CmbProCountry.Properties.NullText = ""
        Me.CmbProCountry.Properties.PopupWidth = 350
        Me.CmbProCountry.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbProCountry.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbProCountry.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbProCountry.Size = New System.Drawing.Size(150, 20)
        Me.CmbProCountry.TabIndex = 19
        ConditionValidationRule15.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule15.ErrorText = "This value is not valid"
        Me.dvpProperty.SetValidationRule(Me.CmbProCountry, ConditionValidationRule15)
        Me.lblProCountry.Location = New System.Drawing.Point(39, 116)
        Me.lblProCountry.Name = "lblProCountry"
        Me.lblProCountry.Size = New System.Drawing.Size(65, 13)
        Me.lblProCountry.TabIndex = 20
        Me.lblProCountry.Text = "lblProCountry"
        Me.lblProDesc.Location = New System.Drawing.Point(39, 90)
        Me.lblProDesc.Name = "lblProDesc"
        Me.lblProDesc.Size = New System.Drawing.Size(49, 13)
        Me.lblProDesc.TabIndex = 5
        Me.lblProDesc.Text = "lblProDesc"
        Me.TxtProDesc.Location = New System.Drawing.Point(171, 87)
        Me.TxtProDesc.Name = "TxtProDesc"
        Me.TxtProDesc.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtProDesc.Properties.Appearance.Options.UseBackColor = True
        Me.TxtProDesc.Size = New System.Drawing.Size(350, 20)
        Me.TxtProDesc.TabIndex = 4
        ConditionValidationRule16.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule16.ErrorText = "This value is not valid"
        Me.dvpProperty.SetValidationRule(Me.TxtProDesc, ConditionValidationRule16)
        Me.lblProPropertyName.Location = New System.Drawing.Point(39, 64)
        Me.lblProPropertyName.Name = "lblProPropertyName"
        Me.lblProPropertyName.Size = New System.Drawing.Size(95, 13)
        Me.lblProPropertyName.TabIndex = 3
        Me.lblProPropertyName.Text = "lblProPropertyName"
        Me.TxtPropertyName.Location = New System.Drawing.Point(171, 61)
        Me.TxtPropertyName.Name = "TxtPropertyName"
        Me.TxtPropertyName.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtPropertyName.Properties.Appearance.Options.UseBackColor = True
        Me.TxtPropertyName.Properties.MaxLength = 50
        Me.TxtPropertyName.Size = New System.Drawing.Size(350, 20)
        Me.TxtPropertyName.TabIndex = 2
        ConditionValidationRule17.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule17.ErrorText = "This value is not valid"
        Me.dvpProperty.SetValidationRule(Me.TxtPropertyName, ConditionValidationRule17)
        Me.TxtProStockCode.Location = New System.Drawing.Point(171, 35)
        Me.TxtProStockCode.Name = "TxtProStockCode"
        Me.TxtProStockCode.Properties.ReadOnly = True
        Me.TxtProStockCode.Size = New System.Drawing.Size(150, 20)
        Me.TxtProStockCode.TabIndex = 1
        ConditionValidationRule18.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule18.ErrorText = "This value is not valid"
        Me.dvpProperty.SetValidationRule(Me.TxtProStockCode, ConditionValidationRule18)
        Me.lblProStockCode.Location = New System.Drawing.Point(39, 38)
        Me.lblProStockCode.Name = "lblProStockCode"
        Me.lblProStockCode.Size = New System.Drawing.Size(77, 13)
        Me.lblProStockCode.TabIndex = 0
        Me.lblProStockCode.Text = "lblProStockCode"
        Me.LinkedNoteMain.Controls.Add(Me.gcLNMain)
        Me.LinkedNoteMain.DescriptionText = ""
        Me.LinkedNoteMain.Name = "LinkedNoteMain"
        Me.LinkedNoteMain.Size = New System.Drawing.Size(795, 443)
        Me.LinkedNoteMain.Text = "LNMainText"
        Me.gcLNMain.Controls.Add(Me.pcTxLNCurrAll)
        Me.gcLNMain.Controls.Add(Me.pcTxLNCurr1)
        Me.gcLNMain.Controls.Add(Me.pcLNCurrAll)
        Me.gcLNMain.Controls.Add(Me.pcLNCurrPair)
        Me.gcLNMain.Controls.Add(Me.lblLNStockDesc)
        Me.gcLNMain.Controls.Add(Me.lblLNStockName)
        Me.gcLNMain.Controls.Add(Me.txtLNStockDesc)
        Me.gcLNMain.Controls.Add(Me.txtLNStockName)
        Me.gcLNMain.Controls.Add(Me.LabelControl36)
        Me.gcLNMain.Controls.Add(Me.txtLNType)
        Me.gcLNMain.Controls.Add(Me.lblLNStockCode)
        Me.gcLNMain.Controls.Add(Me.cmbLNType)
        Me.gcLNMain.Controls.Add(Me.lblLNType)
        Me.gcLNMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcLNMain.Location = New System.Drawing.Point(0, 0)
        Me.gcLNMain.Name = "gcLNMain"
        Me.gcLNMain.Size = New System.Drawing.Size(795, 443)
        Me.gcLNMain.TabIndex = 1
        Me.gcLNMain.Text = "gcLNMain"
        Me.pcTxLNCurrAll.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pcTxLNCurrAll.Controls.Add(Me.LabelControl11)
        Me.pcTxLNCurrAll.Controls.Add(Me.txtLNCur2)
        Me.pcTxLNCurrAll.Controls.Add(Me.txtLNCshCP)
        Me.pcTxLNCurrAll.Location = New System.Drawing.Point(333, 49)
        Me.pcTxLNCurrAll.Name = "pcTxLNCurrAll"
        Me.pcTxLNCurrAll.Size = New System.Drawing.Size(388, 25)
        Me.pcTxLNCurrAll.TabIndex = 236589
        Me.LabelControl11.Location = New System.Drawing.Point(66, 9)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl11.TabIndex = 10
        Me.LabelControl11.Text = "*"
        Me.txtLNCur2.Location = New System.Drawing.Point(2, 3)
        Me.txtLNCur2.Name = "txtLNCur2"
        Me.txtLNCur2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtLNCur2.Properties.Appearance.Options.UseBackColor = True
        Me.txtLNCur2.Properties.ReadOnly = True
        Me.txtLNCur2.Size = New System.Drawing.Size(58, 20)
        Me.txtLNCur2.TabIndex = 23456
        Me.txtLNCshCP.EditValue = ""
        Me.txtLNCshCP.Location = New System.Drawing.Point(78, 3)
        Me.txtLNCshCP.Name = "txtLNCshCP"
        Me.txtLNCshCP.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtLNCshCP.Properties.Appearance.Options.UseBackColor = True
        Me.txtLNCshCP.Properties.ReadOnly = True
        Me.txtLNCshCP.Size = New System.Drawing.Size(130, 20)
        Me.txtLNCshCP.TabIndex = 24456
        Me.pcTxLNCurr1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pcTxLNCurr1.Controls.Add(Me.txtLNCur1)
        Me.pcTxLNCurr1.Controls.Add(Me.LabelControl13)
        Me.pcTxLNCurr1.Location = New System.Drawing.Point(259, 49)
        Me.pcTxLNCurr1.Name = "pcTxLNCurr1"
        Me.pcTxLNCurr1.Size = New System.Drawing.Size(77, 25)
        Me.pcTxLNCurr1.TabIndex = 60
        Me.txtLNCur1.Location = New System.Drawing.Point(3, 3)
        Me.txtLNCur1.Name = "txtLNCur1"
        Me.txtLNCur1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtLNCur1.Properties.Appearance.Options.UseBackColor = True
        Me.txtLNCur1.Properties.ReadOnly = True
        Me.txtLNCur1.Size = New System.Drawing.Size(58, 20)
        Me.txtLNCur1.TabIndex = 22456
        Me.LabelControl13.Location = New System.Drawing.Point(67, 8)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl13.TabIndex = 9
        Me.LabelControl13.Text = "*"
        Me.pcLNCurrAll.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pcLNCurrAll.Controls.Add(Me.cmbLNValMethod)
        Me.pcLNCurrAll.Controls.Add(Me.lblLNComplianceAssetClass)
        Me.pcLNCurrAll.Controls.Add(Me.lblLNValMethod)
        Me.pcLNCurrAll.Controls.Add(Me.cmbLNComplianceAssetClass)
        Me.pcLNCurrAll.Controls.Add(Me.cmbLNStockCycle)
        Me.pcLNCurrAll.Controls.Add(Me.lblLNSettleCurr)
        Me.pcLNCurrAll.Controls.Add(Me.cmbLNSettleCurr)
        Me.pcLNCurrAll.Controls.Add(Me.lblLNCPCode)
        Me.pcLNCurrAll.Controls.Add(Me.cmbLNIDSource)
        Me.pcLNCurrAll.Controls.Add(Me.lblLNAssetClass)
    End Sub

End Class
