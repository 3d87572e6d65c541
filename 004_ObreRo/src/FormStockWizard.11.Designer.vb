Partial Class FormStockWizard
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()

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
        Dim ConditionValidationRule20 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()

        Me.lblFrxAccType.Size = New System.Drawing.Size(67, 13)
        Me.lblFrxAccType.TabIndex = 20
        Me.lblFrxAccType.Text = "lblFrxAccType"
        '
        'lblFrxCurr2
        '
        Me.lblFrxCurr2.Location = New System.Drawing.Point(54, 88)
        Me.lblFrxCurr2.Name = "lblFrxCurr2"
        Me.lblFrxCurr2.Size = New System.Drawing.Size(53, 13)
        Me.lblFrxCurr2.TabIndex = 18
        Me.lblFrxCurr2.Text = "lblFrxCurr2"
        '
        'txtFrxCurr2
        '
        Me.txtFrxCurr2.Location = New System.Drawing.Point(353, 34)
        Me.txtFrxCurr2.Name = "txtFrxCurr2"
        Me.txtFrxCurr2.Properties.MaxLength = 15
        Me.txtFrxCurr2.Properties.ReadOnly = True
        Me.txtFrxCurr2.Size = New System.Drawing.Size(58, 20)
        Me.txtFrxCurr2.TabIndex = 3
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpFrx.SetValidationRule(Me.txtFrxCurr2, ConditionValidationRule1)
        '
        'lblFrxCurr1
        '
        Me.lblFrxCurr1.Location = New System.Drawing.Point(54, 65)
        Me.lblFrxCurr1.Name = "lblFrxCurr1"
        Me.lblFrxCurr1.Size = New System.Drawing.Size(53, 13)
        Me.lblFrxCurr1.TabIndex = 16
        Me.lblFrxCurr1.Text = "lblFrxCurr1"
        '
        'txtFrxCurr1
        '
        Me.txtFrxCurr1.Location = New System.Drawing.Point(272, 34)
        Me.txtFrxCurr1.Name = "txtFrxCurr1"
        Me.txtFrxCurr1.Properties.MaxLength = 15
        Me.txtFrxCurr1.Properties.ReadOnly = True
        Me.txtFrxCurr1.Size = New System.Drawing.Size(58, 20)
        Me.txtFrxCurr1.TabIndex = 2
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpFrx.SetValidationRule(Me.txtFrxCurr1, ConditionValidationRule2)
        '
        'lblFrxCshCP
        '
        Me.lblFrxCshCP.Location = New System.Drawing.Point(54, 115)
        Me.lblFrxCshCP.Name = "lblFrxCshCP"
        Me.lblFrxCshCP.Size = New System.Drawing.Size(57, 13)
        Me.lblFrxCshCP.TabIndex = 12
        Me.lblFrxCshCP.Text = "lblFrxCshCP"
        '
        'txtFrxID
        '
        Me.txtFrxID.EditValue = "CUR"
        Me.txtFrxID.Location = New System.Drawing.Point(196, 34)
        Me.txtFrxID.Name = "txtFrxID"
        Me.txtFrxID.Properties.MaxLength = 15
        Me.txtFrxID.Properties.ReadOnly = True
        Me.txtFrxID.Size = New System.Drawing.Size(58, 20)
        Me.txtFrxID.TabIndex = 1
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpFrx.SetValidationRule(Me.txtFrxID, ConditionValidationRule3)
        '
        'lblFrxDesc
        '
        Me.lblFrxDesc.Location = New System.Drawing.Point(54, 195)
        Me.lblFrxDesc.Name = "lblFrxDesc"
        Me.lblFrxDesc.Size = New System.Drawing.Size(49, 13)
        Me.lblFrxDesc.TabIndex = 10
        Me.lblFrxDesc.Text = "lblFrxDesc"
        '
        'txtFrxDesc
        '
        Me.txtFrxDesc.Location = New System.Drawing.Point(196, 192)
        Me.txtFrxDesc.Name = "txtFrxDesc"
        Me.txtFrxDesc.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtFrxDesc.Properties.Appearance.Options.UseBackColor = True
        Me.txtFrxDesc.Size = New System.Drawing.Size(225, 20)
        Me.txtFrxDesc.TabIndex = 10
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpFrx.SetValidationRule(Me.txtFrxDesc, ConditionValidationRule4)
        '
        'txtFrxStockName
        '
        Me.txtFrxStockName.Location = New System.Drawing.Point(196, 166)
        Me.txtFrxStockName.Name = "txtFrxStockName"
        Me.txtFrxStockName.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtFrxStockName.Properties.Appearance.Options.UseBackColor = True
        Me.txtFrxStockName.Properties.MaxLength = 50
        Me.txtFrxStockName.Size = New System.Drawing.Size(148, 20)
        Me.txtFrxStockName.TabIndex = 9
        '
        'lblFrxStockName
        '
        Me.lblFrxStockName.Location = New System.Drawing.Point(54, 169)
        Me.lblFrxStockName.Name = "lblFrxStockName"
        Me.lblFrxStockName.Size = New System.Drawing.Size(79, 13)
        Me.lblFrxStockName.TabIndex = 7
        Me.lblFrxStockName.Text = "lblFrxStockName"
        '
        'lblFrxStockCode
        '
        Me.lblFrxStockCode.Location = New System.Drawing.Point(54, 37)
        Me.lblFrxStockCode.Name = "lblFrxStockCode"
        Me.lblFrxStockCode.Size = New System.Drawing.Size(77, 13)
        Me.lblFrxStockCode.TabIndex = 3
        Me.lblFrxStockCode.Text = "lblFrxStockCode"
        '
        'ForwardMain
        '
        Me.ForwardMain.Controls.Add(Me.gcFwdMain)
        Me.ForwardMain.DescriptionText = ""
        Me.ForwardMain.Name = "ForwardMain"
        Me.ForwardMain.Size = New System.Drawing.Size(795, 443)
        Me.ForwardMain.Text = "FwdMainText"
        '
        'gcFwdMain
        '
        Me.gcFwdMain.Controls.Add(Me.cmbFwdValMethod)
        Me.gcFwdMain.Controls.Add(Me.lblFwdValMethod)
        Me.gcFwdMain.Controls.Add(Me.lblFwdComplianceAssetClass)
        Me.gcFwdMain.Controls.Add(Me.cmbFwdComplianceAssetClass)
        Me.gcFwdMain.Controls.Add(Me.cmbFwdStockCycle)
        Me.gcFwdMain.Controls.Add(Me.lblFwdCurrPair)
        Me.gcFwdMain.Controls.Add(Me.cmbFwdCurrPair)
        Me.gcFwdMain.Controls.Add(Me.calcFwdMultiplier)
        Me.gcFwdMain.Controls.Add(Me.lblFwdMultiplier)
        Me.gcFwdMain.Controls.Add(Me.txtFwdCP)
        Me.gcFwdMain.Controls.Add(Me.LabelControl6)
        Me.gcFwdMain.Controls.Add(Me.LabelControl7)
        Me.gcFwdMain.Controls.Add(Me.LabelControl8)
        Me.gcFwdMain.Controls.Add(Me.txtFwdSettleCurr)
        Me.gcFwdMain.Controls.Add(Me.txtFwdHedgeCurr)
        Me.gcFwdMain.Controls.Add(Me.txtFwdID)
        Me.gcFwdMain.Controls.Add(Me.lblFwdStockCode)
        Me.gcFwdMain.Controls.Add(Me.cmbFwdHedgeCurr)
        Me.gcFwdMain.Controls.Add(Me.cmbFwdSettleCurr)
        Me.gcFwdMain.Controls.Add(Me.lblFwdSettleCurr)
        Me.gcFwdMain.Controls.Add(Me.lblFwdHedgeCurr)
        Me.gcFwdMain.Controls.Add(Me.lblFwdStockDesc)
        Me.gcFwdMain.Controls.Add(Me.txtFwdStockDesc)
        Me.gcFwdMain.Controls.Add(Me.txtFwdStockName)
        Me.gcFwdMain.Controls.Add(Me.lblFwdStockName)
        Me.gcFwdMain.Controls.Add(Me.lblFwdDeclare)
        Me.gcFwdMain.Controls.Add(Me.cmbFwdDeclare)
        Me.gcFwdMain.Controls.Add(Me.lblFwdIDSource)
        Me.gcFwdMain.Controls.Add(Me.cmbFwdIDSource)
        Me.gcFwdMain.Controls.Add(Me.lblFwdIssuerCode)
        Me.gcFwdMain.Controls.Add(Me.cmbFwdIssuerCode)
        Me.gcFwdMain.Controls.Add(Me.cmbFwdExchange)
        Me.gcFwdMain.Controls.Add(Me.cmbFwdCountryID)
        Me.gcFwdMain.Controls.Add(Me.cmbFwdAccType)
        Me.gcFwdMain.Controls.Add(Me.cmbFwdAssetClass)
        Me.gcFwdMain.Controls.Add(Me.CalcFwdRebateRate)
        Me.gcFwdMain.Controls.Add(Me.lblFwdRebatableRate)
        Me.gcFwdMain.Controls.Add(Me.cmbFwdRebatableFlag)
        Me.gcFwdMain.Controls.Add(Me.lblFwdRebatableFlag)
        Me.gcFwdMain.Controls.Add(Me.cmbFwdStockCurr)
        Me.gcFwdMain.Controls.Add(Me.cmbFwdCPCode)
        Me.gcFwdMain.Controls.Add(Me.lblFwdISINCode)
        Me.gcFwdMain.Controls.Add(Me.txtFwdISINCode)
        Me.gcFwdMain.Controls.Add(Me.cmbFwdIslamicFlag)
        Me.gcFwdMain.Controls.Add(Me.lblFwdIslamicFlag)
        Me.gcFwdMain.Controls.Add(Me.lblFwdListed)
        Me.gcFwdMain.Controls.Add(Me.cmbFwdListed)
        Me.gcFwdMain.Controls.Add(Me.lblFwdStockCycle)
        Me.gcFwdMain.Controls.Add(Me.lblFwdCountryID)
        Me.gcFwdMain.Controls.Add(Me.lblFwdAssetClass)
        Me.gcFwdMain.Controls.Add(Me.lblFwdAccType)
        Me.gcFwdMain.Controls.Add(Me.lblFwdExchange)
        Me.gcFwdMain.Controls.Add(Me.lblFwdStockCurrency)
        Me.gcFwdMain.Controls.Add(Me.lblFwdCPCode)
        Me.gcFwdMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcFwdMain.Location = New System.Drawing.Point(0, 0)
        Me.gcFwdMain.Name = "gcFwdMain"
        Me.gcFwdMain.Size = New System.Drawing.Size(795, 443)
        Me.gcFwdMain.TabIndex = 0
        Me.gcFwdMain.Text = "gcFwdMain"
        '
        'cmbFwdValMethod
        '
        Me.cmbFwdValMethod.Location = New System.Drawing.Point(553, 141)
        Me.cmbFwdValMethod.Name = "cmbFwdValMethod"
        Me.cmbFwdValMethod.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFwdValMethod.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFwdValMethod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Close)})
        Me.cmbFwdValMethod.Properties.DropDownRows = 8
        Me.cmbFwdValMethod.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFwdValMethod.Properties.HotTrackItems = False
        Me.cmbFwdValMethod.Properties.NullText = ""
        Me.cmbFwdValMethod.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoSuggest
        Me.cmbFwdValMethod.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbFwdValMethod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFwdValMethod.Size = New System.Drawing.Size(150, 20)
        Me.cmbFwdValMethod.TabIndex = 17
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.cmbFwdValMethod, ConditionValidationRule5)
        '
        'lblFwdValMethod
        '
        Me.lblFwdValMethod.Location = New System.Drawing.Point(432, 143)
        Me.lblFwdValMethod.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblFwdValMethod.Name = "lblFwdValMethod"
        Me.lblFwdValMethod.Size = New System.Drawing.Size(80, 13)
        Me.lblFwdValMethod.TabIndex = 1032
        Me.lblFwdValMethod.Text = "lblFwdValMethod"
        '
        'lblFwdComplianceAssetClass
        '
        Me.lblFwdComplianceAssetClass.Location = New System.Drawing.Point(75, 245)
        Me.lblFwdComplianceAssetClass.Name = "lblFwdComplianceAssetClass"
        Me.lblFwdComplianceAssetClass.Size = New System.Drawing.Size(136, 13)
        Me.lblFwdComplianceAssetClass.TabIndex = 1031
        Me.lblFwdComplianceAssetClass.Text = "lblFwdComplianceAssetClass"
        '
        'cmbFwdComplianceAssetClass
        '
        Me.cmbFwdComplianceAssetClass.Location = New System.Drawing.Point(222, 242)
        Me.cmbFwdComplianceAssetClass.Name = "cmbFwdComplianceAssetClass"
        Me.cmbFwdComplianceAssetClass.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFwdComplianceAssetClass.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFwdComplianceAssetClass.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Close)})
        Me.cmbFwdComplianceAssetClass.Properties.DropDownRows = 8
        Me.cmbFwdComplianceAssetClass.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFwdComplianceAssetClass.Properties.HotTrackItems = False
        Me.cmbFwdComplianceAssetClass.Properties.NullText = ""
        Me.cmbFwdComplianceAssetClass.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoSuggest
        Me.cmbFwdComplianceAssetClass.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbFwdComplianceAssetClass.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFwdComplianceAssetClass.Size = New System.Drawing.Size(150, 20)
        Me.cmbFwdComplianceAssetClass.TabIndex = 11
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.cmbFwdComplianceAssetClass, ConditionValidationRule6)
        '
        'cmbFwdStockCycle
        '
        Me.cmbFwdStockCycle.Location = New System.Drawing.Point(222, 372)
        Me.cmbFwdStockCycle.Name = "cmbFwdStockCycle"
        Me.cmbFwdStockCycle.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFwdStockCycle.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFwdStockCycle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbFwdStockCycle.Properties.DropDownRows = 8
        Me.cmbFwdStockCycle.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFwdStockCycle.Properties.HotTrackItems = False
        Me.cmbFwdStockCycle.Properties.NullText = ""
        Me.cmbFwdStockCycle.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoSuggest
        Me.cmbFwdStockCycle.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbFwdStockCycle.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFwdStockCycle.Size = New System.Drawing.Size(150, 20)
        Me.cmbFwdStockCycle.TabIndex = 16
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.cmbFwdStockCycle, ConditionValidationRule7)
        '
        'lblFwdCurrPair
        '
        Me.lblFwdCurrPair.Location = New System.Drawing.Point(75, 115)
        Me.lblFwdCurrPair.Name = "lblFwdCurrPair"
        Me.lblFwdCurrPair.Size = New System.Drawing.Size(69, 13)
        Me.lblFwdCurrPair.TabIndex = 1029
        Me.lblFwdCurrPair.Text = "lblFwdCurrPair"
        '
        'cmbFwdCurrPair
        '
        Me.cmbFwdCurrPair.Location = New System.Drawing.Point(222, 112)
        Me.cmbFwdCurrPair.Name = "cmbFwdCurrPair"
        Me.cmbFwdCurrPair.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFwdCurrPair.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFwdCurrPair.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Close)})
        Me.cmbFwdCurrPair.Properties.DropDownRows = 8
        Me.cmbFwdCurrPair.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFwdCurrPair.Properties.HotTrackItems = False
        Me.cmbFwdCurrPair.Properties.NullText = ""
        Me.cmbFwdCurrPair.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoSuggest
        Me.cmbFwdCurrPair.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbFwdCurrPair.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFwdCurrPair.Size = New System.Drawing.Size(150, 20)
        Me.cmbFwdCurrPair.TabIndex = 6
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.cmbFwdCurrPair, ConditionValidationRule8)
        '
        'calcFwdMultiplier
        '
        Me.calcFwdMultiplier.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.calcFwdMultiplier.Location = New System.Drawing.Point(553, 216)
        Me.calcFwdMultiplier.Name = "calcFwdMultiplier"
        Me.calcFwdMultiplier.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcFwdMultiplier.Properties.Appearance.Options.UseBackColor = True
        Me.calcFwdMultiplier.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.calcFwdMultiplier.Properties.Mask.EditMask = "n10"
        Me.calcFwdMultiplier.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calcFwdMultiplier.Size = New System.Drawing.Size(150, 20)
        Me.calcFwdMultiplier.TabIndex = 20
        '
        'lblFwdMultiplier
        '
        Me.lblFwdMultiplier.Location = New System.Drawing.Point(432, 219)
        Me.lblFwdMultiplier.Name = "lblFwdMultiplier"
        Me.lblFwdMultiplier.Size = New System.Drawing.Size(72, 13)
        Me.lblFwdMultiplier.TabIndex = 1027
        Me.lblFwdMultiplier.Text = "lblFwdMultiplier"
        '
        'txtFwdCP
        '
        Me.txtFwdCP.Location = New System.Drawing.Point(459, 34)
        Me.txtFwdCP.Name = "txtFwdCP"
        Me.txtFwdCP.Properties.MaxLength = 15
        Me.txtFwdCP.Properties.ReadOnly = True
        Me.txtFwdCP.Size = New System.Drawing.Size(131, 20)
        Me.txtFwdCP.TabIndex = 3
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.txtFwdCP, ConditionValidationRule9)
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(442, 39)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl6.TabIndex = 1025
        Me.LabelControl6.Text = "*"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(366, 39)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl7.TabIndex = 1024
        Me.LabelControl7.Text = "*"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(286, 40)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl8.TabIndex = 1023
        Me.LabelControl8.Text = "*"
        '
        'txtFwdSettleCurr
        '
        Me.txtFwdSettleCurr.Location = New System.Drawing.Point(379, 34)
        Me.txtFwdSettleCurr.Name = "txtFwdSettleCurr"
        Me.txtFwdSettleCurr.Properties.MaxLength = 15
        Me.txtFwdSettleCurr.Properties.ReadOnly = True
        Me.txtFwdSettleCurr.Size = New System.Drawing.Size(58, 20)
        Me.txtFwdSettleCurr.TabIndex = 2
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule10.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.txtFwdSettleCurr, ConditionValidationRule10)
        '
        'txtFwdHedgeCurr
        '
        Me.txtFwdHedgeCurr.Location = New System.Drawing.Point(298, 34)
        Me.txtFwdHedgeCurr.Name = "txtFwdHedgeCurr"
        Me.txtFwdHedgeCurr.Properties.MaxLength = 15
        Me.txtFwdHedgeCurr.Properties.ReadOnly = True
        Me.txtFwdHedgeCurr.Size = New System.Drawing.Size(58, 20)
        Me.txtFwdHedgeCurr.TabIndex = 1
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule11.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.txtFwdHedgeCurr, ConditionValidationRule11)
        '
        'txtFwdID
        '
        Me.txtFwdID.EditValue = "DCF"
        Me.txtFwdID.Location = New System.Drawing.Point(222, 34)
        Me.txtFwdID.Name = "txtFwdID"
        Me.txtFwdID.Properties.MaxLength = 15
        Me.txtFwdID.Properties.ReadOnly = True
        Me.txtFwdID.Size = New System.Drawing.Size(58, 20)
        Me.txtFwdID.TabIndex = 0
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.txtFwdID, ConditionValidationRule12)
        '
        'lblFwdStockCode
        '
        Me.lblFwdStockCode.Location = New System.Drawing.Point(75, 37)
        Me.lblFwdStockCode.Name = "lblFwdStockCode"
        Me.lblFwdStockCode.Size = New System.Drawing.Size(81, 13)
        Me.lblFwdStockCode.TabIndex = 1021
        Me.lblFwdStockCode.Text = "lblFwdStockCode"
        '
        'cmbFwdHedgeCurr
        '
        Me.cmbFwdHedgeCurr.Location = New System.Drawing.Point(222, 138)
        Me.cmbFwdHedgeCurr.Name = "cmbFwdHedgeCurr"
        Me.cmbFwdHedgeCurr.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFwdHedgeCurr.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFwdHedgeCurr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Close)})
        Me.cmbFwdHedgeCurr.Properties.DropDownRows = 8
        Me.cmbFwdHedgeCurr.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFwdHedgeCurr.Properties.HotTrackItems = False
        Me.cmbFwdHedgeCurr.Properties.NullText = ""
        Me.cmbFwdHedgeCurr.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoSuggest
        Me.cmbFwdHedgeCurr.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbFwdHedgeCurr.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFwdHedgeCurr.Size = New System.Drawing.Size(150, 20)
        Me.cmbFwdHedgeCurr.TabIndex = 7
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule13.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.cmbFwdHedgeCurr, ConditionValidationRule13)
        '
        'cmbFwdSettleCurr
        '
        Me.cmbFwdSettleCurr.Location = New System.Drawing.Point(222, 164)
        Me.cmbFwdSettleCurr.Name = "cmbFwdSettleCurr"
        Me.cmbFwdSettleCurr.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFwdSettleCurr.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFwdSettleCurr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Close)})
        Me.cmbFwdSettleCurr.Properties.DropDownRows = 8
        Me.cmbFwdSettleCurr.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFwdSettleCurr.Properties.HotTrackItems = False
        Me.cmbFwdSettleCurr.Properties.NullText = ""
        Me.cmbFwdSettleCurr.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoSuggest
        Me.cmbFwdSettleCurr.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbFwdSettleCurr.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFwdSettleCurr.Size = New System.Drawing.Size(150, 20)
        Me.cmbFwdSettleCurr.TabIndex = 8
        ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule14.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.cmbFwdSettleCurr, ConditionValidationRule14)
        '
        'lblFwdSettleCurr
        '
        Me.lblFwdSettleCurr.Location = New System.Drawing.Point(75, 167)
        Me.lblFwdSettleCurr.Name = "lblFwdSettleCurr"
        Me.lblFwdSettleCurr.Size = New System.Drawing.Size(79, 13)
        Me.lblFwdSettleCurr.TabIndex = 78
        Me.lblFwdSettleCurr.Text = "lblFwdSettleCurr"
        '
        'lblFwdHedgeCurr
        '
        Me.lblFwdHedgeCurr.Location = New System.Drawing.Point(75, 141)
        Me.lblFwdHedgeCurr.Name = "lblFwdHedgeCurr"
        Me.lblFwdHedgeCurr.Size = New System.Drawing.Size(82, 13)
        Me.lblFwdHedgeCurr.TabIndex = 79
        Me.lblFwdHedgeCurr.Text = "lblFwdHedgeCurr"
        '
        'lblFwdStockDesc
        '
        Me.lblFwdStockDesc.Location = New System.Drawing.Point(75, 89)
        Me.lblFwdStockDesc.Name = "lblFwdStockDesc"
        Me.lblFwdStockDesc.Size = New System.Drawing.Size(79, 13)
        Me.lblFwdStockDesc.TabIndex = 74
        Me.lblFwdStockDesc.Text = "lblFwdStockDesc"
        '
        'txtFwdStockDesc
        '
        Me.txtFwdStockDesc.Location = New System.Drawing.Point(222, 86)
        Me.txtFwdStockDesc.Name = "txtFwdStockDesc"
        Me.txtFwdStockDesc.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtFwdStockDesc.Properties.Appearance.Options.UseBackColor = True
        Me.txtFwdStockDesc.Size = New System.Drawing.Size(481, 20)
        Me.txtFwdStockDesc.TabIndex = 5
        ConditionValidationRule15.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule15.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.txtFwdStockDesc, ConditionValidationRule15)
        '
        'txtFwdStockName
        '
        Me.txtFwdStockName.Location = New System.Drawing.Point(222, 60)
        Me.txtFwdStockName.Name = "txtFwdStockName"
        Me.txtFwdStockName.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtFwdStockName.Properties.Appearance.Options.UseBackColor = True
        Me.txtFwdStockName.Properties.MaxLength = 50
        Me.txtFwdStockName.Size = New System.Drawing.Size(481, 20)
        Me.txtFwdStockName.TabIndex = 4
        ConditionValidationRule16.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule16.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.txtFwdStockName, ConditionValidationRule16)
        '
        'lblFwdStockName
        '
        Me.lblFwdStockName.Location = New System.Drawing.Point(75, 63)
        Me.lblFwdStockName.Name = "lblFwdStockName"
        Me.lblFwdStockName.Size = New System.Drawing.Size(83, 13)
        Me.lblFwdStockName.TabIndex = 72
        Me.lblFwdStockName.Text = "lblFwdStockName"
        '
        'lblFwdDeclare
        '
        Me.lblFwdDeclare.Location = New System.Drawing.Point(432, 323)
        Me.lblFwdDeclare.Name = "lblFwdDeclare"
        Me.lblFwdDeclare.Size = New System.Drawing.Size(66, 13)
        Me.lblFwdDeclare.TabIndex = 71
        Me.lblFwdDeclare.Text = "lblFwdDeclare"
        '
        'cmbFwdDeclare
        '
        Me.cmbFwdDeclare.Location = New System.Drawing.Point(553, 320)
        Me.cmbFwdDeclare.Name = "cmbFwdDeclare"
        Me.cmbFwdDeclare.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFwdDeclare.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFwdDeclare.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.cmbFwdDeclare.Size = New System.Drawing.Size(125, 20)
        Me.cmbFwdDeclare.TabIndex = 24
        '
        'lblFwdIDSource
        '
        Me.lblFwdIDSource.Location = New System.Drawing.Point(432, 375)
        Me.lblFwdIDSource.Name = "lblFwdIDSource"
        Me.lblFwdIDSource.Size = New System.Drawing.Size(74, 13)
        Me.lblFwdIDSource.TabIndex = 69
        Me.lblFwdIDSource.Text = "lblFwdIDSource"
        '
        'cmbFwdIDSource
        '
        Me.cmbFwdIDSource.Location = New System.Drawing.Point(553, 372)
        Me.cmbFwdIDSource.Name = "cmbFwdIDSource"
        Me.cmbFwdIDSource.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFwdIDSource.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFwdIDSource.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbFwdIDSource.Properties.DropDownRows = 8
        Me.cmbFwdIDSource.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFwdIDSource.Properties.HotTrackItems = False
        Me.cmbFwdIDSource.Properties.NullText = ""
        Me.cmbFwdIDSource.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoSuggest
        Me.cmbFwdIDSource.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbFwdIDSource.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFwdIDSource.Size = New System.Drawing.Size(150, 20)
        Me.cmbFwdIDSource.TabIndex = 26
        ConditionValidationRule17.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule17.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.cmbFwdIDSource, ConditionValidationRule17)
        '
        'lblFwdIssuerCode
        '
        Me.lblFwdIssuerCode.Location = New System.Drawing.Point(432, 349)
        Me.lblFwdIssuerCode.Name = "lblFwdIssuerCode"
        Me.lblFwdIssuerCode.Size = New System.Drawing.Size(85, 13)
        Me.lblFwdIssuerCode.TabIndex = 68
        Me.lblFwdIssuerCode.Text = "lblFwdIssuerCode"
        '
        'cmbFwdIssuerCode
        '
        Me.cmbFwdIssuerCode.Location = New System.Drawing.Point(553, 346)
        Me.cmbFwdIssuerCode.Name = "cmbFwdIssuerCode"
        Me.cmbFwdIssuerCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFwdIssuerCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFwdIssuerCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Close)})
        Me.cmbFwdIssuerCode.Properties.DropDownRows = 8
        Me.cmbFwdIssuerCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFwdIssuerCode.Properties.HotTrackItems = False
        Me.cmbFwdIssuerCode.Properties.NullText = ""
        Me.cmbFwdIssuerCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoSuggest
        Me.cmbFwdIssuerCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbFwdIssuerCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFwdIssuerCode.Size = New System.Drawing.Size(150, 20)
        Me.cmbFwdIssuerCode.TabIndex = 25
        ConditionValidationRule18.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule18.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.cmbFwdIssuerCode, ConditionValidationRule18)
        '
        'cmbFwdExchange
        '
        Me.cmbFwdExchange.Location = New System.Drawing.Point(222, 346)
        Me.cmbFwdExchange.Name = "cmbFwdExchange"
        Me.cmbFwdExchange.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFwdExchange.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFwdExchange.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Close)})
        Me.cmbFwdExchange.Properties.DropDownRows = 8
        Me.cmbFwdExchange.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFwdExchange.Properties.HotTrackItems = False
        Me.cmbFwdExchange.Properties.NullText = ""
        Me.cmbFwdExchange.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoSuggest
        Me.cmbFwdExchange.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbFwdExchange.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFwdExchange.Size = New System.Drawing.Size(150, 20)
        Me.cmbFwdExchange.TabIndex = 15
        ConditionValidationRule19.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule19.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.cmbFwdExchange, ConditionValidationRule19)
        '
        'cmbFwdCountryID
        '
        Me.cmbFwdCountryID.Location = New System.Drawing.Point(222, 294)
        Me.cmbFwdCountryID.Name = "cmbFwdCountryID"
        Me.cmbFwdCountryID.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFwdCountryID.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFwdCountryID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Close)})
        Me.cmbFwdCountryID.Properties.DropDownRows = 8
        Me.cmbFwdCountryID.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFwdCountryID.Properties.HotTrackItems = False
        Me.cmbFwdCountryID.Properties.NullText = ""
        Me.cmbFwdCountryID.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoSuggest
        Me.cmbFwdCountryID.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbFwdCountryID.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFwdCountryID.Size = New System.Drawing.Size(150, 20)
        Me.cmbFwdCountryID.TabIndex = 13
        ConditionValidationRule20.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule20.ErrorText = "This value is not valid"
        Me.dvpFwd.SetValidationRule(Me.cmbFwdCountryID, ConditionValidationRule20)
        '
        'cmbFwdAccType
        '
        Me.cmbFwdAccType.Location = New System.Drawing.Point(222, 268)
        Me.cmbFwdAccType.Name = "cmbFwdAccType"
        Me.cmbFwdAccType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFwdAccType.Properties.Appearance.Options.UseBackColor = True
    End Sub

End Class
