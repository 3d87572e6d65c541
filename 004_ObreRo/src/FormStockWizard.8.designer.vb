Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Partial Class FormStockWizard
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim ConditionValidationRule147 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule148 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule149 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule150 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule151 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule152 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule153 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule154 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule155 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule156 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule157 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule158 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule159 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule160 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule161 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule162 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule163 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule164 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule165 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.CmbDerAssetClass.Size = New System.Drawing.Size(150, 20)
        Me.CmbDerAssetClass.TabIndex = 2
        ConditionValidationRule147.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule147.ErrorText = "This value is not valid"
        Me.dvpDerMain.SetValidationRule(Me.CmbDerAssetClass, ConditionValidationRule147)
        Me.calDerRebatableRate.Location = New System.Drawing.Point(232, 354)
        Me.calDerRebatableRate.Name = "calDerRebatableRate"
        Me.calDerRebatableRate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calDerRebatableRate.Properties.Appearance.Options.UseBackColor = True
        Me.calDerRebatableRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calDerRebatableRate.Size = New System.Drawing.Size(150, 20)
        Me.calDerRebatableRate.TabIndex = 13
        ConditionValidationRule148.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule148.ErrorText = "This value is not valid"
        Me.dvpDerMain.SetValidationRule(Me.calDerRebatableRate, ConditionValidationRule148)
        Me.lblDevRebatableRate.Location = New System.Drawing.Point(77, 357)
        Me.lblDevRebatableRate.Name = "lblDevRebatableRate"
        Me.lblDevRebatableRate.Size = New System.Drawing.Size(101, 13)
        Me.lblDevRebatableRate.TabIndex = 33
        Me.lblDevRebatableRate.Text = "lblDevRebatableRate"
        Me.CmbDerRebatableFlag.Location = New System.Drawing.Point(232, 328)
        Me.CmbDerRebatableFlag.Name = "CmbDerRebatableFlag"
        Me.CmbDerRebatableFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbDerRebatableFlag.Properties.Appearance.Options.UseBackColor = True
        Me.CmbDerRebatableFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbDerRebatableFlag.Size = New System.Drawing.Size(125, 20)
        Me.CmbDerRebatableFlag.TabIndex = 12
        ConditionValidationRule149.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule149.ErrorText = "This value is not valid"
        Me.dvpDerMain.SetValidationRule(Me.CmbDerRebatableFlag, ConditionValidationRule149)
        Me.lblDevRebatableFlag.Location = New System.Drawing.Point(77, 331)
        Me.lblDevRebatableFlag.Name = "lblDevRebatableFlag"
        Me.lblDevRebatableFlag.Size = New System.Drawing.Size(98, 13)
        Me.lblDevRebatableFlag.TabIndex = 32
        Me.lblDevRebatableFlag.Text = "lblDevRebatableFlag"
        Me.CmbDerType.Location = New System.Drawing.Point(232, 42)
        Me.CmbDerType.Name = "CmbDerType"
        Me.CmbDerType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbDerType.Properties.Appearance.Options.UseBackColor = True
        Me.CmbDerType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Redo)})
        Me.CmbDerType.Properties.DropDownRows = 8
        Me.CmbDerType.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbDerType.Properties.HotTrackItems = False
        Me.CmbDerType.Properties.NullText = ""
        Me.CmbDerType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbDerType.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbDerType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbDerType.Size = New System.Drawing.Size(150, 20)
        Me.CmbDerType.TabIndex = 1
        ConditionValidationRule150.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule150.ErrorText = "This value is not valid"
        Me.dvpDerMain.SetValidationRule(Me.CmbDerType, ConditionValidationRule150)
        Me.CmbDerCurCode.Location = New System.Drawing.Point(232, 172)
        Me.CmbDerCurCode.Name = "CmbDerCurCode"
        Me.CmbDerCurCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbDerCurCode.Properties.Appearance.Options.UseBackColor = True
        Me.CmbDerCurCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Redo)})
        Me.CmbDerCurCode.Properties.DropDownRows = 8
        Me.CmbDerCurCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbDerCurCode.Properties.HotTrackItems = False
        Me.CmbDerCurCode.Properties.NullText = ""
        Me.CmbDerCurCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbDerCurCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbDerCurCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbDerCurCode.Size = New System.Drawing.Size(150, 20)
        Me.CmbDerCurCode.TabIndex = 6
        ConditionValidationRule151.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule151.ErrorText = "This value is not valid"
        Me.dvpDerMain.SetValidationRule(Me.CmbDerCurCode, ConditionValidationRule151)
        Me.CmbDerCPCode.Location = New System.Drawing.Point(232, 224)
        Me.CmbDerCPCode.Name = "CmbDerCPCode"
        Me.CmbDerCPCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbDerCPCode.Properties.Appearance.Options.UseBackColor = True
        Me.CmbDerCPCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Redo)})
        Me.CmbDerCPCode.Properties.DropDownRows = 8
        Me.CmbDerCPCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbDerCPCode.Properties.HotTrackItems = False
        Me.CmbDerCPCode.Properties.NullText = ""
        Me.CmbDerCPCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbDerCPCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbDerCPCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbDerCPCode.Size = New System.Drawing.Size(150, 20)
        Me.CmbDerCPCode.TabIndex = 8
        ConditionValidationRule152.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule152.ErrorText = "This value is not valid"
        Me.dvpDerMain.SetValidationRule(Me.CmbDerCPCode, ConditionValidationRule152)
        Me.lblDevISINCode.Location = New System.Drawing.Point(447, 123)
        Me.lblDevISINCode.Name = "lblDevISINCode"
        Me.lblDevISINCode.Size = New System.Drawing.Size(75, 13)
        Me.lblDevISINCode.TabIndex = 34
        Me.lblDevISINCode.Text = "lblDevISINCode"
        Me.txtDerISINCode.EditValue = ""
        Me.txtDerISINCode.Location = New System.Drawing.Point(561, 120)
        Me.txtDerISINCode.Name = "txtDerISINCode"
        Me.txtDerISINCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtDerISINCode.Properties.Appearance.Options.UseBackColor = True
        Me.txtDerISINCode.Size = New System.Drawing.Size(150, 20)
        Me.txtDerISINCode.TabIndex = 17
        Me.CmbDerIslamicFlag.Location = New System.Drawing.Point(232, 302)
        Me.CmbDerIslamicFlag.Name = "CmbDerIslamicFlag"
        Me.CmbDerIslamicFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbDerIslamicFlag.Properties.Appearance.Options.UseBackColor = True
        Me.CmbDerIslamicFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbDerIslamicFlag.Size = New System.Drawing.Size(125, 20)
        Me.CmbDerIslamicFlag.TabIndex = 11
        ConditionValidationRule153.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule153.ErrorText = "This value is not valid"
        Me.dvpDerMain.SetValidationRule(Me.CmbDerIslamicFlag, ConditionValidationRule153)
        Me.lblDevIslamicFlag.Location = New System.Drawing.Point(77, 305)
        Me.lblDevIslamicFlag.Name = "lblDevIslamicFlag"
        Me.lblDevIslamicFlag.Size = New System.Drawing.Size(81, 13)
        Me.lblDevIslamicFlag.TabIndex = 31
        Me.lblDevIslamicFlag.Text = "lblDevIslamicFlag"
        Me.lblDevListed.Location = New System.Drawing.Point(77, 279)
        Me.lblDevListed.Name = "lblDevListed"
        Me.lblDevListed.Size = New System.Drawing.Size(57, 13)
        Me.lblDevListed.TabIndex = 30
        Me.lblDevListed.Text = "lblDevListed"
        Me.CmbDerListedFlag.Location = New System.Drawing.Point(232, 276)
        Me.CmbDerListedFlag.Name = "CmbDerListedFlag"
        Me.CmbDerListedFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbDerListedFlag.Properties.Appearance.Options.UseBackColor = True
        Me.CmbDerListedFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbDerListedFlag.Size = New System.Drawing.Size(125, 20)
        Me.CmbDerListedFlag.TabIndex = 10
        ConditionValidationRule154.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule154.ErrorText = "This value is not valid"
        Me.dvpDerMain.SetValidationRule(Me.CmbDerListedFlag, ConditionValidationRule154)
        Me.lblDevStockCycle.Location = New System.Drawing.Point(77, 253)
        Me.lblDevStockCycle.Name = "lblDevStockCycle"
        Me.lblDevStockCycle.Size = New System.Drawing.Size(81, 13)
        Me.lblDevStockCycle.TabIndex = 29
        Me.lblDevStockCycle.Text = "lblDevStockCycle"
        Me.lblDevCountryID.Location = New System.Drawing.Point(77, 149)
        Me.lblDevCountryID.Name = "lblDevCountryID"
        Me.lblDevCountryID.Size = New System.Drawing.Size(79, 13)
        Me.lblDevCountryID.TabIndex = 24
        Me.lblDevCountryID.Text = "lblDevCountryID"
        Me.lblDevAssetClass.Location = New System.Drawing.Point(77, 71)
        Me.lblDevAssetClass.Name = "lblDevAssetClass"
        Me.lblDevAssetClass.Size = New System.Drawing.Size(81, 13)
        Me.lblDevAssetClass.TabIndex = 22
        Me.lblDevAssetClass.Text = "lblDevAssetClass"
        Me.lblDevAccountType.Location = New System.Drawing.Point(77, 123)
        Me.lblDevAccountType.Name = "lblDevAccountType"
        Me.lblDevAccountType.Size = New System.Drawing.Size(92, 13)
        Me.lblDevAccountType.TabIndex = 23
        Me.lblDevAccountType.Text = "lblDevAccountType"
        Me.lblDevExchange.Location = New System.Drawing.Point(77, 201)
        Me.lblDevExchange.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblDevExchange.Name = "lblDevExchange"
        Me.lblDevExchange.Size = New System.Drawing.Size(76, 13)
        Me.lblDevExchange.TabIndex = 26
        Me.lblDevExchange.Text = "lblDevExchange"
        Me.lblDevType.Location = New System.Drawing.Point(77, 45)
        Me.lblDevType.Name = "lblDevType"
        Me.lblDevType.Size = New System.Drawing.Size(53, 13)
        Me.lblDevType.TabIndex = 21
        Me.lblDevType.Text = "lblDevType"
        Me.lblDevStockCurrency.Location = New System.Drawing.Point(77, 175)
        Me.lblDevStockCurrency.Name = "lblDevStockCurrency"
        Me.lblDevStockCurrency.Size = New System.Drawing.Size(99, 13)
        Me.lblDevStockCurrency.TabIndex = 25
        Me.lblDevStockCurrency.Text = "lblDevStockCurrency"
        Me.lblDevCounterPartyCode.Location = New System.Drawing.Point(77, 227)
        Me.lblDevCounterPartyCode.Name = "lblDevCounterPartyCode"
        Me.lblDevCounterPartyCode.Size = New System.Drawing.Size(119, 13)
        Me.lblDevCounterPartyCode.TabIndex = 28
        Me.lblDevCounterPartyCode.Text = "lblDevCounterPartyCode"
        Me.DerP2.Controls.Add(Me.gcDerP2)
        Me.DerP2.DescriptionText = ""
        Me.DerP2.Name = "DerP2"
        Me.DerP2.Size = New System.Drawing.Size(795, 443)
        Me.DerP2.Text = "DerP2Text"
        Me.gcDerP2.Controls.Add(Me.CalcMultiplier)
        Me.gcDerP2.Controls.Add(Me.lblDevMultiplier)
        Me.gcDerP2.Controls.Add(Me.ChkAutoGenStockCode)
        Me.gcDerP2.Controls.Add(Me.lblDevDescription)
        Me.gcDerP2.Controls.Add(Me.txtDerDescription)
        Me.gcDerP2.Controls.Add(Me.txtDerStockName)
        Me.gcDerP2.Controls.Add(Me.lblDevStockName)
        Me.gcDerP2.Controls.Add(Me.txtDerStockCode)
        Me.gcDerP2.Controls.Add(Me.lblDevStockCode)
        Me.gcDerP2.Controls.Add(Me.TABType)
        Me.gcDerP2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcDerP2.Location = New System.Drawing.Point(0, 0)
        Me.gcDerP2.Name = "gcDerP2"
        Me.gcDerP2.Size = New System.Drawing.Size(795, 443)
        Me.gcDerP2.TabIndex = 0
        Me.gcDerP2.Text = "gcDerP2"
        Me.CalcMultiplier.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CalcMultiplier.Location = New System.Drawing.Point(169, 114)
        Me.CalcMultiplier.Name = "CalcMultiplier"
        Me.CalcMultiplier.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CalcMultiplier.Properties.Appearance.Options.UseBackColor = True
        Me.CalcMultiplier.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcMultiplier.Properties.Mask.EditMask = "n10"
        Me.CalcMultiplier.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcMultiplier.Properties.NullText = "1"
        Me.CalcMultiplier.Properties.NullValuePrompt = "Please enter valid value"
        Me.CalcMultiplier.Properties.Precision = 10
        Me.CalcMultiplier.Size = New System.Drawing.Size(150, 20)
        Me.CalcMultiplier.TabIndex = 4
        Me.lblDevMultiplier.Location = New System.Drawing.Point(72, 117)
        Me.lblDevMultiplier.Name = "lblDevMultiplier"
        Me.lblDevMultiplier.Size = New System.Drawing.Size(71, 13)
        Me.lblDevMultiplier.TabIndex = 23
        Me.lblDevMultiplier.Text = "lblDevMultiplier"
        Me.ChkAutoGenStockCode.EditValue = True
        Me.ChkAutoGenStockCode.Location = New System.Drawing.Point(325, 37)
        Me.ChkAutoGenStockCode.Name = "ChkAutoGenStockCode"
        Me.ChkAutoGenStockCode.Properties.Caption = "ChkAutoGenStockCode"
        Me.ChkAutoGenStockCode.Properties.ValueGrayed = True
        Me.ChkAutoGenStockCode.Size = New System.Drawing.Size(168, 18)
        Me.ChkAutoGenStockCode.TabIndex = 4
        Me.lblDevDescription.Location = New System.Drawing.Point(71, 91)
        Me.lblDevDescription.Name = "lblDevDescription"
        Me.lblDevDescription.Size = New System.Drawing.Size(82, 13)
        Me.lblDevDescription.TabIndex = 22
        Me.lblDevDescription.Text = "lblDevDescription"
        Me.txtDerDescription.Location = New System.Drawing.Point(169, 88)
        Me.txtDerDescription.Name = "txtDerDescription"
        Me.txtDerDescription.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtDerDescription.Properties.Appearance.Options.UseBackColor = True
        Me.txtDerDescription.Size = New System.Drawing.Size(510, 20)
        Me.txtDerDescription.TabIndex = 3
        ConditionValidationRule155.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule155.ErrorText = "This value is not valid"
        Me.dvpDerCF.SetValidationRule(Me.txtDerDescription, ConditionValidationRule155)
        Me.txtDerStockName.Location = New System.Drawing.Point(169, 62)
        Me.txtDerStockName.Name = "txtDerStockName"
        Me.txtDerStockName.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtDerStockName.Properties.Appearance.Options.UseBackColor = True
        Me.txtDerStockName.Properties.MaxLength = 50
        Me.txtDerStockName.Size = New System.Drawing.Size(510, 20)
        Me.txtDerStockName.TabIndex = 2
        ConditionValidationRule156.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule156.ErrorText = "This value is not valid"
        Me.dvpDerCF.SetValidationRule(Me.txtDerStockName, ConditionValidationRule156)
        Me.lblDevStockName.Location = New System.Drawing.Point(71, 65)
        Me.lblDevStockName.Name = "lblDevStockName"
        Me.lblDevStockName.Size = New System.Drawing.Size(82, 13)
        Me.lblDevStockName.TabIndex = 21
        Me.lblDevStockName.Text = "lblDevStockName"
        Me.txtDerStockCode.Location = New System.Drawing.Point(169, 36)
        Me.txtDerStockCode.Name = "txtDerStockCode"
        Me.txtDerStockCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtDerStockCode.Properties.Appearance.Options.UseBackColor = True
        Me.txtDerStockCode.Properties.MaxLength = 50
        Me.txtDerStockCode.Size = New System.Drawing.Size(150, 20)
        Me.txtDerStockCode.TabIndex = 1
        ConditionValidationRule157.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule157.ErrorText = "This value is not valid"
        Me.dvpDerCF.SetValidationRule(Me.txtDerStockCode, ConditionValidationRule157)
        Me.lblDevStockCode.Location = New System.Drawing.Point(71, 39)
        Me.lblDevStockCode.Name = "lblDevStockCode"
        Me.lblDevStockCode.Size = New System.Drawing.Size(80, 13)
        Me.lblDevStockCode.TabIndex = 20
        Me.lblDevStockCode.Text = "lblDevStockCode"
        Me.TABType.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
        Me.TABType.HeaderOrientation = DevExpress.XtraTab.TabOrientation.Horizontal
        Me.TABType.Location = New System.Drawing.Point(59, 141)
        Me.TABType.Name = "TABType"
        Me.TABType.SelectedTabPage = Me.TPDCF
        Me.TABType.Size = New System.Drawing.Size(625, 249)
        Me.TABType.TabIndex = 4
        Me.TABType.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TPDCF, Me.TPDFA, Me.TPDOP, Me.TPDRS, Me.TPDLN, Me.TPDCI})
        Me.TABType.Tag = "CI"
        Me.TPDCF.Controls.Add(Me.gcCurrFwd)
        Me.TPDCF.Name = "TPDCF"
        Me.TPDCF.Size = New System.Drawing.Size(577, 247)
        Me.TPDCF.Text = "TPDCF"
        Me.gcCurrFwd.Controls.Add(Me.CmbDerCFFloatCurr)
        Me.gcCurrFwd.Controls.Add(Me.lblFwdTo)
        Me.gcCurrFwd.Controls.Add(Me.CmbDerCFFixCurr)
        Me.gcCurrFwd.Controls.Add(Me.lblFwdFrom)
        Me.gcCurrFwd.Controls.Add(Me.lblDerCurFwd)
        Me.gcCurrFwd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcCurrFwd.Location = New System.Drawing.Point(0, 0)
        Me.gcCurrFwd.Name = "gcCurrFwd"
        Me.gcCurrFwd.Size = New System.Drawing.Size(577, 247)
        Me.gcCurrFwd.TabIndex = 0
        Me.gcCurrFwd.Text = "gcCurrFwd"
        Me.CmbDerCFFloatCurr.Location = New System.Drawing.Point(288, 71)
        Me.CmbDerCFFloatCurr.Name = "CmbDerCFFloatCurr"
        Me.CmbDerCFFloatCurr.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbDerCFFloatCurr.Properties.Appearance.Options.UseBackColor = True
        Me.CmbDerCFFloatCurr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Redo)})
        Me.CmbDerCFFloatCurr.Properties.DropDownRows = 8
        Me.CmbDerCFFloatCurr.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbDerCFFloatCurr.Properties.HotTrackItems = False
        Me.CmbDerCFFloatCurr.Properties.NullText = ""
        Me.CmbDerCFFloatCurr.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbDerCFFloatCurr.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbDerCFFloatCurr.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbDerCFFloatCurr.Size = New System.Drawing.Size(125, 20)
        Me.CmbDerCFFloatCurr.TabIndex = 6
        Me.CmbDerCFFloatCurr.Tag = "CF"
        ConditionValidationRule158.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule158.ErrorText = "This value is not valid"
        Me.dvpDerCF.SetValidationRule(Me.CmbDerCFFloatCurr, ConditionValidationRule158)
        Me.lblFwdTo.Appearance.Options.UseTextOptions = True
        Me.lblFwdTo.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFwdTo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFwdTo.Location = New System.Drawing.Point(273, 38)
        Me.lblFwdTo.Name = "lblFwdTo"
        Me.lblFwdTo.Size = New System.Drawing.Size(92, 27)
        Me.lblFwdTo.TabIndex = 43
        Me.lblFwdTo.Text = "lblFwdTo"
        Me.CmbDerCFFixCurr.Location = New System.Drawing.Point(103, 71)
        Me.CmbDerCFFixCurr.Name = "CmbDerCFFixCurr"
        Me.CmbDerCFFixCurr.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbDerCFFixCurr.Properties.Appearance.Options.UseBackColor = True
        Me.CmbDerCFFixCurr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Redo)})
        Me.CmbDerCFFixCurr.Properties.DropDownRows = 8
        Me.CmbDerCFFixCurr.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbDerCFFixCurr.Properties.HotTrackItems = False
        Me.CmbDerCFFixCurr.Properties.NullText = ""
        Me.CmbDerCFFixCurr.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbDerCFFixCurr.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbDerCFFixCurr.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbDerCFFixCurr.Size = New System.Drawing.Size(125, 20)
        Me.CmbDerCFFixCurr.TabIndex = 5
        Me.CmbDerCFFixCurr.Tag = "CF"
        ConditionValidationRule159.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule159.ErrorText = "This value is not valid"
        Me.dvpDerCF.SetValidationRule(Me.CmbDerCFFixCurr, ConditionValidationRule159)
        Me.lblFwdFrom.Appearance.Options.UseTextOptions = True
        Me.lblFwdFrom.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFwdFrom.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFwdFrom.Location = New System.Drawing.Point(103, 38)
        Me.lblFwdFrom.Name = "lblFwdFrom"
        Me.lblFwdFrom.Size = New System.Drawing.Size(92, 27)
        Me.lblFwdFrom.TabIndex = 42
        Me.lblFwdFrom.Text = "lblFwdFrom"
        Me.lblDerCurFwd.Appearance.Options.UseTextOptions = True
        Me.lblDerCurFwd.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblDerCurFwd.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblDerCurFwd.Location = New System.Drawing.Point(5, 67)
        Me.lblDerCurFwd.Name = "lblDerCurFwd"
        Me.lblDerCurFwd.Size = New System.Drawing.Size(92, 27)
        Me.lblDerCurFwd.TabIndex = 40
        Me.lblDerCurFwd.Text = "lblDerCurFwd"
        Me.TPDFA.Controls.Add(Me.GrpDF)
        Me.TPDFA.Name = "TPDFA"
        Me.TPDFA.Size = New System.Drawing.Size(577, 247)
        Me.TPDFA.Text = "TPDFA"
        Me.GrpDF.Controls.Add(Me.cmbDerMultipleContract)
        Me.GrpDF.Controls.Add(Me.dtpDerFAMaturityDate)
        Me.GrpDF.Controls.Add(Me.lblFutMaturityDate)
        Me.GrpDF.Controls.Add(Me.lblFutMaxContractLimit)
        Me.GrpDF.Controls.Add(Me.lblFutMultipleContract)
        Me.GrpDF.Controls.Add(Me.calcDerMaxContractLimit)
        Me.GrpDF.Controls.Add(Me.lblFutStrikePrice)
        Me.GrpDF.Controls.Add(Me.calDerSMDPaid)
        Me.GrpDF.Controls.Add(Me.calcDerFAStrikePrice)
        Me.GrpDF.Controls.Add(Me.lblFutSpotMthDepositPaid)
        Me.GrpDF.Controls.Add(Me.calDerBMDPaid)
        Me.GrpDF.Controls.Add(Me.lblFutBackMthDepositPaid)
        Me.GrpDF.Controls.Add(Me.lblFutClearingFee)
        Me.GrpDF.Controls.Add(Me.calDerClearingFee)
        Me.GrpDF.Controls.Add(Me.lblFutSpreadDeposit)
        Me.GrpDF.Controls.Add(Me.calDerSpreadDeposit)
        Me.GrpDF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrpDF.Location = New System.Drawing.Point(0, 0)
        Me.GrpDF.Name = "GrpDF"
        Me.GrpDF.Size = New System.Drawing.Size(577, 247)
        Me.GrpDF.TabIndex = 0
        Me.GrpDF.Text = "GrpDF"
        Me.cmbDerMultipleContract.EditValue = "No"
        Me.cmbDerMultipleContract.Location = New System.Drawing.Point(153, 55)
        Me.cmbDerMultipleContract.Name = "cmbDerMultipleContract"
        Me.cmbDerMultipleContract.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbDerMultipleContract.Properties.Appearance.Options.UseBackColor = True
        Me.cmbDerMultipleContract.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDerMultipleContract.Properties.NullText = "N/A"
        Me.cmbDerMultipleContract.Size = New System.Drawing.Size(75, 20)
        Me.cmbDerMultipleContract.TabIndex = 8
        ConditionValidationRule160.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule160.ErrorText = "This value is not valid"
        Me.dvpDerFA.SetValidationRule(Me.cmbDerMultipleContract, ConditionValidationRule160)
        Me.dtpDerFAMaturityDate.EditValue = Nothing
        Me.dtpDerFAMaturityDate.Location = New System.Drawing.Point(153, 29)
        Me.dtpDerFAMaturityDate.Name = "dtpDerFAMaturityDate"
        Me.dtpDerFAMaturityDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpDerFAMaturityDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpDerFAMaturityDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpDerFAMaturityDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpDerFAMaturityDate.Size = New System.Drawing.Size(125, 20)
        Me.dtpDerFAMaturityDate.TabIndex = 7
        ConditionValidationRule161.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule161.ErrorText = "This value is not valid"
        Me.dvpDerFA.SetValidationRule(Me.dtpDerFAMaturityDate, ConditionValidationRule161)
        Me.lblFutMaturityDate.Location = New System.Drawing.Point(11, 32)
        Me.lblFutMaturityDate.Name = "lblFutMaturityDate"
        Me.lblFutMaturityDate.Size = New System.Drawing.Size(89, 13)
        Me.lblFutMaturityDate.TabIndex = 38
        Me.lblFutMaturityDate.Text = "lblFutMaturityDate"
        Me.lblFutMaxContractLimit.Location = New System.Drawing.Point(11, 84)
        Me.lblFutMaxContractLimit.Name = "lblFutMaxContractLimit"
        Me.lblFutMaxContractLimit.Size = New System.Drawing.Size(109, 13)
        Me.lblFutMaxContractLimit.TabIndex = 16
        Me.lblFutMaxContractLimit.Text = "lblFutMaxContractLimit"
        Me.lblFutMultipleContract.Location = New System.Drawing.Point(11, 58)
        Me.lblFutMultipleContract.Name = "lblFutMultipleContract"
        Me.lblFutMultipleContract.Size = New System.Drawing.Size(104, 13)
        Me.lblFutMultipleContract.TabIndex = 11
        Me.lblFutMultipleContract.Text = "lblFutMultipleContract"
        Me.calcDerMaxContractLimit.EditValue = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.calcDerMaxContractLimit.Location = New System.Drawing.Point(153, 81)
        Me.calcDerMaxContractLimit.Name = "calcDerMaxContractLimit"
        Me.calcDerMaxContractLimit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.calcDerMaxContractLimit.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcDerMaxContractLimit.Properties.Appearance.Options.UseBackColor = True
        Me.calcDerMaxContractLimit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcDerMaxContractLimit.Properties.Mask.EditMask = "n0"
        Me.calcDerMaxContractLimit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calcDerMaxContractLimit.Properties.NullText = "10000"
        Me.calcDerMaxContractLimit.Properties.NullValuePrompt = "Please enter valid value"
        Me.calcDerMaxContractLimit.Size = New System.Drawing.Size(111, 20)
        Me.calcDerMaxContractLimit.TabIndex = 9
        ConditionValidationRule162.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule162.ErrorText = "This value is not valid"
        ConditionValidationRule162.Value1 = 0
        Me.dvpDerFA.SetValidationRule(Me.calcDerMaxContractLimit, ConditionValidationRule162)
        Me.lblFutStrikePrice.Location = New System.Drawing.Point(301, 32)
        Me.lblFutStrikePrice.Name = "lblFutStrikePrice"
        Me.lblFutStrikePrice.Size = New System.Drawing.Size(76, 13)
        Me.lblFutStrikePrice.TabIndex = 0
        Me.lblFutStrikePrice.Text = "lblFutStrikePrice"
        Me.calDerSMDPaid.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.calDerSMDPaid.Location = New System.Drawing.Point(153, 107)
        Me.calDerSMDPaid.Name = "calDerSMDPaid"
        Me.calDerSMDPaid.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.calDerSMDPaid.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calDerSMDPaid.Properties.Appearance.Options.UseBackColor = True
        Me.calDerSMDPaid.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calDerSMDPaid.Properties.Mask.EditMask = "###,###,##0.00;(###,###,##0.00)"
        Me.calDerSMDPaid.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calDerSMDPaid.Size = New System.Drawing.Size(111, 20)
        Me.calDerSMDPaid.TabIndex = 10
        ConditionValidationRule163.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule163.ErrorText = "This value is not valid"
        Me.dvpDerFA.SetValidationRule(Me.calDerSMDPaid, ConditionValidationRule163)
        Me.calcDerFAStrikePrice.Location = New System.Drawing.Point(393, 29)
        Me.calcDerFAStrikePrice.Name = "calcDerFAStrikePrice"
        Me.calcDerFAStrikePrice.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcDerFAStrikePrice.Properties.Appearance.Options.UseBackColor = True
        Me.calcDerFAStrikePrice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcDerFAStrikePrice.Properties.Mask.EditMask = "###,###,##0.0000;(###,###,##0.0000)"
        Me.calcDerFAStrikePrice.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calcDerFAStrikePrice.Size = New System.Drawing.Size(111, 20)
        Me.calcDerFAStrikePrice.TabIndex = 14
        ConditionValidationRule164.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule164.ErrorText = "This value is not valid"
        ConditionValidationRule164.Value1 = 0
        Me.dvpDerFA.SetValidationRule(Me.calcDerFAStrikePrice, ConditionValidationRule164)
        Me.lblFutSpotMthDepositPaid.Location = New System.Drawing.Point(11, 110)
        Me.lblFutSpotMthDepositPaid.Name = "lblFutSpotMthDepositPaid"
        Me.lblFutSpotMthDepositPaid.Size = New System.Drawing.Size(122, 13)
        Me.lblFutSpotMthDepositPaid.TabIndex = 12
        Me.lblFutSpotMthDepositPaid.Text = "lblFutSpotMthDepositPaid"
        Me.calDerBMDPaid.Location = New System.Drawing.Point(153, 133)
        Me.calDerBMDPaid.Name = "calDerBMDPaid"
        Me.calDerBMDPaid.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.calDerBMDPaid.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calDerBMDPaid.Properties.Appearance.Options.UseBackColor = True
        Me.calDerBMDPaid.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calDerBMDPaid.Properties.Mask.EditMask = "###,###,##0.00;(###,###,##0.00)"
        Me.calDerBMDPaid.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calDerBMDPaid.Size = New System.Drawing.Size(111, 20)
        Me.calDerBMDPaid.TabIndex = 11
        ConditionValidationRule165.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule165.ErrorText = "This value is not valid"
        Me.dvpDerFA.SetValidationRule(Me.calDerBMDPaid, ConditionValidationRule165)
        Me.lblFutBackMthDepositPaid.Location = New System.Drawing.Point(11, 136)
        Me.lblFutBackMthDepositPaid.Name = "lblFutBackMthDepositPaid"
        Me.lblFutBackMthDepositPaid.Size = New System.Drawing.Size(122, 13)
        Me.lblFutBackMthDepositPaid.TabIndex = 13
        Me.lblFutBackMthDepositPaid.Text = "lblFutBackMthDepositPaid"
        Me.lblFutClearingFee.Location = New System.Drawing.Point(11, 187)
        Me.lblFutClearingFee.Name = "lblFutClearingFee"
        Me.lblFutClearingFee.Size = New System.Drawing.Size(83, 13)
        Me.lblFutClearingFee.TabIndex = 15
        Me.lblFutClearingFee.Text = "lblFutClearingFee"
        Me.calDerClearingFee.Location = New System.Drawing.Point(153, 184)
        Me.calDerClearingFee.Name = "calDerClearingFee"
        Me.calDerClearingFee.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calDerClearingFee.Properties.Appearance.Options.UseBackColor = True
    End Sub
End Class
