Partial Class FormStockWizard
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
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
        Me.cmbDerDCIBaseCurr.Properties.DropDownRows = 8
        Me.cmbDerDCIBaseCurr.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbDerDCIBaseCurr.Properties.HotTrackItems = False
        Me.cmbDerDCIBaseCurr.Properties.NullText = ""
        Me.cmbDerDCIBaseCurr.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbDerDCIBaseCurr.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbDerDCIBaseCurr.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbDerDCIBaseCurr.Size = New System.Drawing.Size(146, 20)
        Me.cmbDerDCIBaseCurr.TabIndex = 31
        Me.cmbDerDCIBaseCurr.Tag = "CI"
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "Please Enter Base Currency"
        Me.dvpDerDCI.SetValidationRule(Me.cmbDerDCIBaseCurr, ConditionValidationRule1)
        Me.lblDerDCIBaseCurr.Location = New System.Drawing.Point(36, 73)
        Me.lblDerDCIBaseCurr.Name = "lblDerDCIBaseCurr"
        Me.lblDerDCIBaseCurr.Size = New System.Drawing.Size(89, 13)
        Me.lblDerDCIBaseCurr.TabIndex = 42
        Me.lblDerDCIBaseCurr.Text = "lblDerDCIBaseCurr"
        '
        'ForexMain
        '
        Me.ForexMain.Controls.Add(Me.gcFrxMain)
        Me.ForexMain.DescriptionText = ""
        Me.ForexMain.Name = "ForexMain"
        Me.ForexMain.Size = New System.Drawing.Size(795, 443)
        Me.ForexMain.Text = "FrxMainText"
        '
        'gcFrxMain
        '
        Me.gcFrxMain.Controls.Add(Me.cmbFrxValMethod)
        Me.gcFrxMain.Controls.Add(Me.lblFrxValMethod)
        Me.gcFrxMain.Controls.Add(Me.lblFrxComplianceAssetClass)
        Me.gcFrxMain.Controls.Add(Me.cmbFrxComplianceAssetClass)
        Me.gcFrxMain.Controls.Add(Me.cmbFrxStockCycle)
        Me.gcFrxMain.Controls.Add(Me.lblFrxCPCode)
        Me.gcFrxMain.Controls.Add(Me.txtFrxCPCode)
        Me.gcFrxMain.Controls.Add(Me.txtFrxCshCP)
        Me.gcFrxMain.Controls.Add(Me.LabelControl3)
        Me.gcFrxMain.Controls.Add(Me.LabelControl2)
        Me.gcFrxMain.Controls.Add(Me.LabelControl1)
        Me.gcFrxMain.Controls.Add(Me.txtFrxWithHoldingTax)
        Me.gcFrxMain.Controls.Add(Me.lblFrxDecla)
        Me.gcFrxMain.Controls.Add(Me.cmbFrxDecla)
        Me.gcFrxMain.Controls.Add(Me.lblFrxIDSource)
        Me.gcFrxMain.Controls.Add(Me.cmbFrxIDSource)
        Me.gcFrxMain.Controls.Add(Me.lblFrxWithHoldingTax)
        Me.gcFrxMain.Controls.Add(Me.calcFrxRebateRate)
        Me.gcFrxMain.Controls.Add(Me.lblFrxRebateRate)
        Me.gcFrxMain.Controls.Add(Me.cmbFrxRebatableFlag)
        Me.gcFrxMain.Controls.Add(Me.lblFrxRebateFlag)
        Me.gcFrxMain.Controls.Add(Me.cmbFrxCountryID)
        Me.gcFrxMain.Controls.Add(Me.cmbFrxAssetClass)
        Me.gcFrxMain.Controls.Add(Me.cmbFrxAccType)
        Me.gcFrxMain.Controls.Add(Me.cmbFrxCshCP)
        Me.gcFrxMain.Controls.Add(Me.cmbFrxCurr1)
        Me.gcFrxMain.Controls.Add(Me.cmbFrxCurr2)
        Me.gcFrxMain.Controls.Add(Me.cmbFrxListedTrade)
        Me.gcFrxMain.Controls.Add(Me.lblFrxListed)
        Me.gcFrxMain.Controls.Add(Me.cmbFrxBasis)
        Me.gcFrxMain.Controls.Add(Me.cmbFrxFBank)
        Me.gcFrxMain.Controls.Add(Me.cmbFrxIslamic)
        Me.gcFrxMain.Controls.Add(Me.lblFrxISINCode)
        Me.gcFrxMain.Controls.Add(Me.txtFrxISINCode)
        Me.gcFrxMain.Controls.Add(Me.lblFrxStockCycle)
        Me.gcFrxMain.Controls.Add(Me.lblFrxBasis)
        Me.gcFrxMain.Controls.Add(Me.lblFrxForBank)
        Me.gcFrxMain.Controls.Add(Me.lblFrxIslamic)
        Me.gcFrxMain.Controls.Add(Me.lblFrxCountryID)
        Me.gcFrxMain.Controls.Add(Me.lblFrxAssetClass)
        Me.gcFrxMain.Controls.Add(Me.lblFrxAccType)
        Me.gcFrxMain.Controls.Add(Me.lblFrxCurr2)
        Me.gcFrxMain.Controls.Add(Me.txtFrxCurr2)
        Me.gcFrxMain.Controls.Add(Me.lblFrxCurr1)
        Me.gcFrxMain.Controls.Add(Me.txtFrxCurr1)
        Me.gcFrxMain.Controls.Add(Me.lblFrxCshCP)
        Me.gcFrxMain.Controls.Add(Me.txtFrxID)
        Me.gcFrxMain.Controls.Add(Me.lblFrxDesc)
        Me.gcFrxMain.Controls.Add(Me.txtFrxDesc)
        Me.gcFrxMain.Controls.Add(Me.txtFrxStockName)
        Me.gcFrxMain.Controls.Add(Me.lblFrxStockName)
        Me.gcFrxMain.Controls.Add(Me.lblFrxStockCode)
        Me.gcFrxMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcFrxMain.Location = New System.Drawing.Point(0, 0)
        Me.gcFrxMain.Name = "gcFrxMain"
        Me.gcFrxMain.Size = New System.Drawing.Size(795, 443)
        Me.gcFrxMain.TabIndex = 1
        Me.gcFrxMain.Text = "gcFrxMain"
        '
        'cmbFrxValMethod
        '
        Me.cmbFrxValMethod.Location = New System.Drawing.Point(596, 167)
        Me.cmbFrxValMethod.Name = "cmbFrxValMethod"
        Me.cmbFrxValMethod.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFrxValMethod.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFrxValMethod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.cmbFrxValMethod.Properties.DropDownRows = 8
        Me.cmbFrxValMethod.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFrxValMethod.Properties.HotTrackItems = False
        Me.cmbFrxValMethod.Properties.NullText = ""
        Me.cmbFrxValMethod.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbFrxValMethod.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbFrxValMethod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFrxValMethod.Size = New System.Drawing.Size(150, 20)
        Me.cmbFrxValMethod.TabIndex = 18
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpFrx.SetValidationRule(Me.cmbFrxValMethod, ConditionValidationRule2)
        '
        'lblFrxValMethod
        '
        Me.lblFrxValMethod.Location = New System.Drawing.Point(456, 168)
        Me.lblFrxValMethod.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblFrxValMethod.Name = "lblFrxValMethod"
        Me.lblFrxValMethod.Size = New System.Drawing.Size(76, 13)
        Me.lblFrxValMethod.TabIndex = 1022
        Me.lblFrxValMethod.Text = "lblFrxValMethod"
        '
        'lblFrxComplianceAssetClass
        '
        Me.lblFrxComplianceAssetClass.Location = New System.Drawing.Point(54, 273)
        Me.lblFrxComplianceAssetClass.Name = "lblFrxComplianceAssetClass"
        Me.lblFrxComplianceAssetClass.Size = New System.Drawing.Size(132, 13)
        Me.lblFrxComplianceAssetClass.TabIndex = 1021
        Me.lblFrxComplianceAssetClass.Text = "lblFrxComplianceAssetClass"
        '
        'cmbFrxComplianceAssetClass
        '
        Me.cmbFrxComplianceAssetClass.Location = New System.Drawing.Point(196, 270)
        Me.cmbFrxComplianceAssetClass.Name = "cmbFrxComplianceAssetClass"
        Me.cmbFrxComplianceAssetClass.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFrxComplianceAssetClass.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFrxComplianceAssetClass.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.cmbFrxComplianceAssetClass.Properties.DropDownRows = 8
        Me.cmbFrxComplianceAssetClass.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFrxComplianceAssetClass.Properties.HotTrackItems = False
        Me.cmbFrxComplianceAssetClass.Properties.NullText = ""
        Me.cmbFrxComplianceAssetClass.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbFrxComplianceAssetClass.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbFrxComplianceAssetClass.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFrxComplianceAssetClass.Size = New System.Drawing.Size(150, 20)
        Me.cmbFrxComplianceAssetClass.TabIndex = 13
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpFrx.SetValidationRule(Me.cmbFrxComplianceAssetClass, ConditionValidationRule3)
        '
        'cmbFrxStockCycle
        '
        Me.cmbFrxStockCycle.Location = New System.Drawing.Point(596, 322)
        Me.cmbFrxStockCycle.Name = "cmbFrxStockCycle"
        Me.cmbFrxStockCycle.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFrxStockCycle.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFrxStockCycle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbFrxStockCycle.Properties.DropDownRows = 8
        Me.cmbFrxStockCycle.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFrxStockCycle.Properties.HotTrackItems = False
        Me.cmbFrxStockCycle.Properties.NullText = ""
        Me.cmbFrxStockCycle.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbFrxStockCycle.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbFrxStockCycle.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFrxStockCycle.Size = New System.Drawing.Size(125, 20)
        Me.cmbFrxStockCycle.TabIndex = 24
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpFrx.SetValidationRule(Me.cmbFrxStockCycle, ConditionValidationRule4)
        '
        'lblFrxCPCode
        '
        Me.lblFrxCPCode.Location = New System.Drawing.Point(54, 143)
        Me.lblFrxCPCode.Name = "lblFrxCPCode"
        Me.lblFrxCPCode.Size = New System.Drawing.Size(64, 13)
        Me.lblFrxCPCode.TabIndex = 1019
        Me.lblFrxCPCode.Text = "lblFrxCPCode"
        '
        'txtFrxCPCode
        '
        Me.txtFrxCPCode.Location = New System.Drawing.Point(196, 140)
        Me.txtFrxCPCode.Name = "txtFrxCPCode"
        Me.txtFrxCPCode.Properties.MaxLength = 15
        Me.txtFrxCPCode.Properties.ReadOnly = True
        Me.txtFrxCPCode.Size = New System.Drawing.Size(150, 20)
        Me.txtFrxCPCode.TabIndex = 8
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.dvpFrx.SetValidationRule(Me.txtFrxCPCode, ConditionValidationRule5)
        '
        'txtFrxCshCP
        '
        Me.txtFrxCshCP.Location = New System.Drawing.Point(433, 34)
        Me.txtFrxCshCP.Name = "txtFrxCshCP"
        Me.txtFrxCshCP.Properties.MaxLength = 15
        Me.txtFrxCshCP.Properties.ReadOnly = True
        Me.txtFrxCshCP.Size = New System.Drawing.Size(131, 20)
        Me.txtFrxCshCP.TabIndex = 4
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.dvpFrx.SetValidationRule(Me.txtFrxCshCP, ConditionValidationRule6)
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(416, 39)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl3.TabIndex = 1017
        Me.LabelControl3.Text = "*"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(340, 39)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl2.TabIndex = 1016
        Me.LabelControl2.Text = "*"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(260, 40)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl1.TabIndex = 1015
        Me.LabelControl1.Text = "*"
        '
        'txtFrxWithHoldingTax
        '
        Me.txtFrxWithHoldingTax.Location = New System.Drawing.Point(596, 374)
        Me.txtFrxWithHoldingTax.Name = "txtFrxWithHoldingTax"
        Me.txtFrxWithHoldingTax.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtFrxWithHoldingTax.Properties.Appearance.Options.UseBackColor = True
        Me.txtFrxWithHoldingTax.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtFrxWithHoldingTax.Size = New System.Drawing.Size(125, 20)
        Me.txtFrxWithHoldingTax.TabIndex = 26
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.dvpFrx.SetValidationRule(Me.txtFrxWithHoldingTax, ConditionValidationRule7)
        '
        'lblFrxDecla
        '
        Me.lblFrxDecla.Location = New System.Drawing.Point(456, 221)
        Me.lblFrxDecla.Name = "lblFrxDecla"
        Me.lblFrxDecla.Size = New System.Drawing.Size(52, 13)
        Me.lblFrxDecla.TabIndex = 1013
        Me.lblFrxDecla.Text = "lblFrxDecla"
        '
        'cmbFrxDecla
        '
        Me.cmbFrxDecla.Location = New System.Drawing.Point(596, 218)
        Me.cmbFrxDecla.Name = "cmbFrxDecla"
        Me.cmbFrxDecla.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFrxDecla.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFrxDecla.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFrxDecla.Size = New System.Drawing.Size(125, 20)
        Me.cmbFrxDecla.TabIndex = 20
        '
        'lblFrxIDSource
        '
        Me.lblFrxIDSource.Location = New System.Drawing.Point(54, 377)
        Me.lblFrxIDSource.Name = "lblFrxIDSource"
        Me.lblFrxIDSource.Size = New System.Drawing.Size(70, 13)
        Me.lblFrxIDSource.TabIndex = 1011
        Me.lblFrxIDSource.Text = "lblFrxIDSource"
        '
        'cmbFrxIDSource
        '
        Me.cmbFrxIDSource.Location = New System.Drawing.Point(196, 374)
        Me.cmbFrxIDSource.Name = "cmbFrxIDSource"
        Me.cmbFrxIDSource.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFrxIDSource.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFrxIDSource.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbFrxIDSource.Properties.DropDownRows = 8
        Me.cmbFrxIDSource.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFrxIDSource.Properties.HotTrackItems = False
        Me.cmbFrxIDSource.Properties.NullText = ""
        Me.cmbFrxIDSource.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbFrxIDSource.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbFrxIDSource.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFrxIDSource.Size = New System.Drawing.Size(150, 20)
        Me.cmbFrxIDSource.TabIndex = 17
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.dvpFrx.SetValidationRule(Me.cmbFrxIDSource, ConditionValidationRule8)
        '
        'lblFrxWithHoldingTax
        '
        Me.lblFrxWithHoldingTax.Location = New System.Drawing.Point(456, 377)
        Me.lblFrxWithHoldingTax.Name = "lblFrxWithHoldingTax"
        Me.lblFrxWithHoldingTax.Size = New System.Drawing.Size(101, 13)
        Me.lblFrxWithHoldingTax.TabIndex = 1009
        Me.lblFrxWithHoldingTax.Text = "lblFrxWithHoldingTax"
        '
        'calcFrxRebateRate
        '
        Me.calcFrxRebateRate.Location = New System.Drawing.Point(196, 348)
        Me.calcFrxRebateRate.Name = "calcFrxRebateRate"
        Me.calcFrxRebateRate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcFrxRebateRate.Properties.Appearance.Options.UseBackColor = True
        Me.calcFrxRebateRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcFrxRebateRate.Size = New System.Drawing.Size(150, 20)
        Me.calcFrxRebateRate.TabIndex = 16
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.dvpFrx.SetValidationRule(Me.calcFrxRebateRate, ConditionValidationRule9)
        '
        'lblFrxRebateRate
        '
        Me.lblFrxRebateRate.Location = New System.Drawing.Point(54, 351)
        Me.lblFrxRebateRate.Name = "lblFrxRebateRate"
        Me.lblFrxRebateRate.Size = New System.Drawing.Size(84, 13)
        Me.lblFrxRebateRate.TabIndex = 1007
        Me.lblFrxRebateRate.Text = "lblFrxRebateRate"
        '
        'cmbFrxRebatableFlag
        '
        Me.cmbFrxRebatableFlag.Location = New System.Drawing.Point(196, 322)
        Me.cmbFrxRebatableFlag.Name = "cmbFrxRebatableFlag"
        Me.cmbFrxRebatableFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFrxRebatableFlag.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFrxRebatableFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFrxRebatableFlag.Size = New System.Drawing.Size(125, 20)
        Me.cmbFrxRebatableFlag.TabIndex = 15
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule10.ErrorText = "This value is not valid"
        Me.dvpFrx.SetValidationRule(Me.cmbFrxRebatableFlag, ConditionValidationRule10)
        '
        'lblFrxRebateFlag
        '
        Me.lblFrxRebateFlag.Location = New System.Drawing.Point(54, 325)
        Me.lblFrxRebateFlag.Name = "lblFrxRebateFlag"
        Me.lblFrxRebateFlag.Size = New System.Drawing.Size(81, 13)
        Me.lblFrxRebateFlag.TabIndex = 1006
        Me.lblFrxRebateFlag.Text = "lblFrxRebateFlag"
        '
        'cmbFrxCountryID
        '
        Me.cmbFrxCountryID.Location = New System.Drawing.Point(196, 296)
        Me.cmbFrxCountryID.Name = "cmbFrxCountryID"
        Me.cmbFrxCountryID.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFrxCountryID.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFrxCountryID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.cmbFrxCountryID.Properties.DropDownRows = 8
        Me.cmbFrxCountryID.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFrxCountryID.Properties.HotTrackItems = False
        Me.cmbFrxCountryID.Properties.NullText = ""
        Me.cmbFrxCountryID.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbFrxCountryID.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbFrxCountryID.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFrxCountryID.Size = New System.Drawing.Size(150, 20)
        Me.cmbFrxCountryID.TabIndex = 14
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule11.ErrorText = "This value is not valid"
        Me.dvpFrx.SetValidationRule(Me.cmbFrxCountryID, ConditionValidationRule11)
        '
        'cmbFrxAssetClass
        '
        Me.cmbFrxAssetClass.Location = New System.Drawing.Point(196, 244)
        Me.cmbFrxAssetClass.Name = "cmbFrxAssetClass"
        Me.cmbFrxAssetClass.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFrxAssetClass.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFrxAssetClass.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.cmbFrxAssetClass.Properties.DropDownRows = 8
        Me.cmbFrxAssetClass.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFrxAssetClass.Properties.HotTrackItems = False
        Me.cmbFrxAssetClass.Properties.NullText = ""
        Me.cmbFrxAssetClass.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbFrxAssetClass.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbFrxAssetClass.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFrxAssetClass.Size = New System.Drawing.Size(150, 20)
        Me.cmbFrxAssetClass.TabIndex = 12
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "This value is not valid"
        Me.dvpFrx.SetValidationRule(Me.cmbFrxAssetClass, ConditionValidationRule12)
        '
        'cmbFrxAccType
        '
        Me.cmbFrxAccType.Location = New System.Drawing.Point(196, 218)
        Me.cmbFrxAccType.Name = "cmbFrxAccType"
        Me.cmbFrxAccType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFrxAccType.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFrxAccType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.cmbFrxAccType.Properties.DropDownRows = 8
        Me.cmbFrxAccType.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFrxAccType.Properties.HotTrackItems = False
        Me.cmbFrxAccType.Properties.NullText = ""
        Me.cmbFrxAccType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbFrxAccType.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbFrxAccType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFrxAccType.Size = New System.Drawing.Size(150, 20)
        Me.cmbFrxAccType.TabIndex = 11
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule13.ErrorText = "This value is not valid"
        Me.dvpFrx.SetValidationRule(Me.cmbFrxAccType, ConditionValidationRule13)
        '
        'cmbFrxCshCP
        '
        Me.cmbFrxCshCP.Location = New System.Drawing.Point(196, 114)
        Me.cmbFrxCshCP.Name = "cmbFrxCshCP"
        Me.cmbFrxCshCP.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFrxCshCP.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFrxCshCP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.cmbFrxCshCP.Properties.DropDownRows = 8
        Me.cmbFrxCshCP.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFrxCshCP.Properties.HotTrackItems = False
        Me.cmbFrxCshCP.Properties.NullText = ""
        Me.cmbFrxCshCP.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbFrxCshCP.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbFrxCshCP.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFrxCshCP.Size = New System.Drawing.Size(148, 20)
        Me.cmbFrxCshCP.TabIndex = 7
        ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule14.ErrorText = "This value is not valid"
        Me.dvpFrx.SetValidationRule(Me.cmbFrxCshCP, ConditionValidationRule14)
        '
        'cmbFrxCurr1
        '
        Me.cmbFrxCurr1.Location = New System.Drawing.Point(196, 62)
        Me.cmbFrxCurr1.Name = "cmbFrxCurr1"
        Me.cmbFrxCurr1.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFrxCurr1.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFrxCurr1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.cmbFrxCurr1.Properties.DropDownRows = 8
        Me.cmbFrxCurr1.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFrxCurr1.Properties.HotTrackItems = False
        Me.cmbFrxCurr1.Properties.NullText = ""
        Me.cmbFrxCurr1.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbFrxCurr1.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbFrxCurr1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFrxCurr1.Size = New System.Drawing.Size(148, 20)
        Me.cmbFrxCurr1.TabIndex = 5
        ConditionValidationRule15.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule15.ErrorText = "This value is not valid"
        Me.dvpFrx.SetValidationRule(Me.cmbFrxCurr1, ConditionValidationRule15)
        '
        'cmbFrxCurr2
        '
        Me.cmbFrxCurr2.Location = New System.Drawing.Point(196, 88)
        Me.cmbFrxCurr2.Name = "cmbFrxCurr2"
        Me.cmbFrxCurr2.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFrxCurr2.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFrxCurr2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.cmbFrxCurr2.Properties.DropDownRows = 8
        Me.cmbFrxCurr2.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFrxCurr2.Properties.HotTrackItems = False
        Me.cmbFrxCurr2.Properties.NullText = ""
        Me.cmbFrxCurr2.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbFrxCurr2.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbFrxCurr2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFrxCurr2.Size = New System.Drawing.Size(148, 20)
        Me.cmbFrxCurr2.TabIndex = 6
        ConditionValidationRule16.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule16.ErrorText = "This value is not valid"
        Me.dvpFrx.SetValidationRule(Me.cmbFrxCurr2, ConditionValidationRule16)
        '
        'cmbFrxListedTrade
        '
        Me.cmbFrxListedTrade.Location = New System.Drawing.Point(596, 348)
        Me.cmbFrxListedTrade.Name = "cmbFrxListedTrade"
        Me.cmbFrxListedTrade.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFrxListedTrade.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFrxListedTrade.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFrxListedTrade.Size = New System.Drawing.Size(125, 20)
        Me.cmbFrxListedTrade.TabIndex = 25
        ConditionValidationRule17.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule17.ErrorText = "This value is not valid"
        Me.dvpFrx.SetValidationRule(Me.cmbFrxListedTrade, ConditionValidationRule17)
        '
        'lblFrxListed
        '
        Me.lblFrxListed.Location = New System.Drawing.Point(456, 351)
        Me.lblFrxListed.Name = "lblFrxListed"
        Me.lblFrxListed.Size = New System.Drawing.Size(54, 13)
        Me.lblFrxListed.TabIndex = 1003
        Me.lblFrxListed.Text = "lblFrxListed"
        '
        'cmbFrxBasis
        '
        Me.cmbFrxBasis.Location = New System.Drawing.Point(596, 296)
        Me.cmbFrxBasis.Name = "cmbFrxBasis"
        Me.cmbFrxBasis.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFrxBasis.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFrxBasis.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFrxBasis.Properties.Items.AddRange(New Object() {"365", "360"})
        Me.cmbFrxBasis.Size = New System.Drawing.Size(125, 20)
        Me.cmbFrxBasis.TabIndex = 23
        ConditionValidationRule18.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule18.ErrorText = "This value is not valid"
        Me.dvpFrx.SetValidationRule(Me.cmbFrxBasis, ConditionValidationRule18)
        '
        'cmbFrxFBank
        '
        Me.cmbFrxFBank.Location = New System.Drawing.Point(596, 270)
        Me.cmbFrxFBank.Name = "cmbFrxFBank"
        Me.cmbFrxFBank.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFrxFBank.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFrxFBank.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFrxFBank.Size = New System.Drawing.Size(125, 20)
        Me.cmbFrxFBank.TabIndex = 22
        ConditionValidationRule19.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule19.ErrorText = "This value is not valid"
        Me.dvpFrx.SetValidationRule(Me.cmbFrxFBank, ConditionValidationRule19)
        '
        'cmbFrxIslamic
        '
        Me.cmbFrxIslamic.Location = New System.Drawing.Point(596, 244)
        Me.cmbFrxIslamic.Name = "cmbFrxIslamic"
        Me.cmbFrxIslamic.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFrxIslamic.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFrxIslamic.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFrxIslamic.Size = New System.Drawing.Size(125, 20)
        Me.cmbFrxIslamic.TabIndex = 21
        ConditionValidationRule20.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule20.ErrorText = "This value is not valid"
        Me.dvpFrx.SetValidationRule(Me.cmbFrxIslamic, ConditionValidationRule20)
        '
        'lblFrxISINCode
        '
        Me.lblFrxISINCode.Location = New System.Drawing.Point(456, 195)
        Me.lblFrxISINCode.Name = "lblFrxISINCode"
        Me.lblFrxISINCode.Size = New System.Drawing.Size(72, 13)
        Me.lblFrxISINCode.TabIndex = 36
        Me.lblFrxISINCode.Text = "lblFrxISINCode"
        '
        'txtFrxISINCode
        '
        Me.txtFrxISINCode.Location = New System.Drawing.Point(596, 192)
        Me.txtFrxISINCode.Name = "txtFrxISINCode"
        Me.txtFrxISINCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtFrxISINCode.Properties.Appearance.Options.UseBackColor = True
        Me.txtFrxISINCode.Size = New System.Drawing.Size(125, 20)
        Me.txtFrxISINCode.TabIndex = 19
        '
        'lblFrxStockCycle
        '
        Me.lblFrxStockCycle.Location = New System.Drawing.Point(456, 325)
        Me.lblFrxStockCycle.Name = "lblFrxStockCycle"
        Me.lblFrxStockCycle.Size = New System.Drawing.Size(78, 13)
        Me.lblFrxStockCycle.TabIndex = 32
        Me.lblFrxStockCycle.Text = "lblFrxStockCycle"
        '
        'lblFrxBasis
        '
        Me.lblFrxBasis.Location = New System.Drawing.Point(456, 299)
        Me.lblFrxBasis.Name = "lblFrxBasis"
        Me.lblFrxBasis.Size = New System.Drawing.Size(50, 13)
        Me.lblFrxBasis.TabIndex = 30
        Me.lblFrxBasis.Text = "lblFrxBasis"
        '
        'lblFrxForBank
        '
        Me.lblFrxForBank.Location = New System.Drawing.Point(456, 273)
        Me.lblFrxForBank.Name = "lblFrxForBank"
        Me.lblFrxForBank.Size = New System.Drawing.Size(65, 13)
        Me.lblFrxForBank.TabIndex = 28
        Me.lblFrxForBank.Text = "lblFrxForBank"
        '
        'lblFrxIslamic
        '
        Me.lblFrxIslamic.Location = New System.Drawing.Point(456, 247)
        Me.lblFrxIslamic.Name = "lblFrxIslamic"
        Me.lblFrxIslamic.Size = New System.Drawing.Size(58, 13)
        Me.lblFrxIslamic.TabIndex = 26
        Me.lblFrxIslamic.Text = "lblFrxIslamic"
        '
        'lblFrxCountryID
        '
        Me.lblFrxCountryID.Location = New System.Drawing.Point(54, 299)
        Me.lblFrxCountryID.Name = "lblFrxCountryID"
        Me.lblFrxCountryID.Size = New System.Drawing.Size(76, 13)
        Me.lblFrxCountryID.TabIndex = 24
        Me.lblFrxCountryID.Text = "lblFrxCountryID"
        '
        'lblFrxAssetClass
        '
        Me.lblFrxAssetClass.Location = New System.Drawing.Point(54, 247)
        Me.lblFrxAssetClass.Name = "lblFrxAssetClass"
        Me.lblFrxAssetClass.Size = New System.Drawing.Size(78, 13)
        Me.lblFrxAssetClass.TabIndex = 22
        Me.lblFrxAssetClass.Text = "lblFrxAssetClass"
        '
        'lblFrxAccType
        '
        Me.lblFrxAccType.Location = New System.Drawing.Point(54, 221)
        Me.lblFrxAccType.Name = "lblFrxAccType"
    End Sub

End Class
