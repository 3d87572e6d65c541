Imports DevExpress.XtraEditors.DXErrorProvider

Partial Class FormFundWizard
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()

        dvpPageFundInfo_2.SetValidationRule(cmbSkipAmortAccre, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})

        Me.lblSkipAmortAccre.AutoSize = True
        Me.lblSkipAmortAccre.BackColor = System.Drawing.Color.Transparent
        Me.lblSkipAmortAccre.Location = New System.Drawing.Point(384, 532)
        Me.lblSkipAmortAccre.Name = "lblSkipAmortAccre"
        Me.lblSkipAmortAccre.Size = New System.Drawing.Size(117, 17)
        Me.lblSkipAmortAccre.TabIndex = 203
        Me.lblSkipAmortAccre.Text = "lblSkipAmortAccre"
        '
        'LblMaxPriceFall
        '
        Me.LblMaxPriceFall.AutoSize = True
        Me.LblMaxPriceFall.BackColor = System.Drawing.Color.Transparent
        Me.LblMaxPriceFall.Location = New System.Drawing.Point(14, 629)
        Me.LblMaxPriceFall.Name = "LblMaxPriceFall"
        Me.LblMaxPriceFall.Size = New System.Drawing.Size(97, 17)
        Me.LblMaxPriceFall.TabIndex = 202
        Me.LblMaxPriceFall.Text = "LblMaxPriceFall"
        '
        'LblMaxPriceRise
        '
        Me.LblMaxPriceRise.AutoSize = True
        Me.LblMaxPriceRise.BackColor = System.Drawing.Color.Transparent
        Me.LblMaxPriceRise.Location = New System.Drawing.Point(14, 596)
        Me.LblMaxPriceRise.Name = "LblMaxPriceRise"
        Me.LblMaxPriceRise.Size = New System.Drawing.Size(103, 17)
        Me.LblMaxPriceRise.TabIndex = 201
        Me.LblMaxPriceRise.Text = "LblMaxPriceRise"
        '
        'txtMaxPriceFall
        '
        Me.txtMaxPriceFall.Location = New System.Drawing.Point(177, 625)
        Me.txtMaxPriceFall.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtMaxPriceFall.Name = "txtMaxPriceFall"
        Me.txtMaxPriceFall.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtMaxPriceFall.Properties.Appearance.Options.UseBackColor = True
        Me.txtMaxPriceFall.Properties.MaxLength = 15
        Me.txtMaxPriceFall.Size = New System.Drawing.Size(175, 22)
        Me.txtMaxPriceFall.TabIndex = 193
        dvpPageFundInfo_2.SetValidationRule(txtMaxPriceFall, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'txtMaxPriceRise
        '
        Me.txtMaxPriceRise.Location = New System.Drawing.Point(177, 593)
        Me.txtMaxPriceRise.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtMaxPriceRise.Name = "txtMaxPriceRise"
        Me.txtMaxPriceRise.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtMaxPriceRise.Properties.Appearance.Options.UseBackColor = True
        Me.txtMaxPriceRise.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtMaxPriceRise.Properties.MaxLength = 15
        Me.txtMaxPriceRise.Size = New System.Drawing.Size(175, 22)
        Me.txtMaxPriceRise.TabIndex = 192
        dvpPageFundInfo_2.SetValidationRule(txtMaxPriceRise, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'LblExpFlag
        '
        Me.LblExpFlag.AutoSize = True
        Me.LblExpFlag.BackColor = System.Drawing.Color.Transparent
        Me.LblExpFlag.Location = New System.Drawing.Point(14, 532)
        Me.LblExpFlag.Name = "LblExpFlag"
        Me.LblExpFlag.Size = New System.Drawing.Size(73, 17)
        Me.LblExpFlag.TabIndex = 200
        Me.LblExpFlag.Text = "LblExpFlag"

        '
        'CmbExpFlag
        '
        Me.CmbExpFlag.Location = New System.Drawing.Point(177, 529)
        Me.CmbExpFlag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbExpFlag.Name = "CmbExpFlag"
        Me.CmbExpFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbExpFlag.Properties.Appearance.Options.UseBackColor = True
        Me.CmbExpFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbExpFlag.Properties.Items.AddRange(New Object() {"0", "1"})
        Me.CmbExpFlag.Size = New System.Drawing.Size(175, 22)
        Me.CmbExpFlag.TabIndex = 190
        dvpPageFundInfo_2.SetValidationRule(CmbExpFlag, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'LblPricingCurrency
        '
        Me.LblPricingCurrency.AutoSize = True
        Me.LblPricingCurrency.BackColor = System.Drawing.Color.Transparent
        Me.LblPricingCurrency.Location = New System.Drawing.Point(14, 500)
        Me.LblPricingCurrency.Name = "LblPricingCurrency"
        Me.LblPricingCurrency.Size = New System.Drawing.Size(122, 17)
        Me.LblPricingCurrency.TabIndex = 189
        Me.LblPricingCurrency.Text = "LblPricingCurrency"
        '
        'CmbPricingCur
        '
        Me.CmbPricingCur.Location = New System.Drawing.Point(177, 497)
        Me.CmbPricingCur.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbPricingCur.Name = "CmbPricingCur"
        Me.CmbPricingCur.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbPricingCur.Properties.Appearance.Options.UseBackColor = True
        Me.CmbPricingCur.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(CType(4, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.CmbPricingCur.Properties.DropDownRows = 8
        Me.CmbPricingCur.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbPricingCur.Properties.HotTrackItems = False
        Me.CmbPricingCur.Properties.NullText = ""
        Me.CmbPricingCur.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbPricingCur.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbPricingCur.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbPricingCur.Size = New System.Drawing.Size(175, 22)
        Me.CmbPricingCur.TabIndex = 174
        dvpPageFundInfo_2.SetValidationRule(CmbPricingCur, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'LblUPMultiClassType
        '
        Me.LblUPMultiClassType.AutoSize = True
        Me.LblUPMultiClassType.BackColor = System.Drawing.Color.Transparent
        Me.LblUPMultiClassType.Location = New System.Drawing.Point(14, 436)
        Me.LblUPMultiClassType.Name = "LblUPMultiClassType"
        Me.LblUPMultiClassType.Size = New System.Drawing.Size(130, 17)
        Me.LblUPMultiClassType.TabIndex = 188
        Me.LblUPMultiClassType.Text = "LblUPMultiClassType"
        '
        'cmbUPMultiClassType
        '
        Me.cmbUPMultiClassType.Location = New System.Drawing.Point(177, 433)
        Me.cmbUPMultiClassType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbUPMultiClassType.Name = "cmbUPMultiClassType"
        Me.cmbUPMultiClassType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbUPMultiClassType.Properties.Appearance.Options.UseBackColor = True
        Me.cmbUPMultiClassType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbUPMultiClassType.Properties.Items.AddRange(New Object() {"B", "M", "X", "3", "4", "5", "6"})
        Me.cmbUPMultiClassType.Size = New System.Drawing.Size(175, 22)
        Me.cmbUPMultiClassType.TabIndex = 173
        dvpPageFundInfo_2.SetValidationRule(cmbUPMultiClassType, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'dtInitOfferPeriod
        '
        Me.dtInitOfferPeriod.EditValue = Nothing
        Me.dtInitOfferPeriod.Location = New System.Drawing.Point(548, 433)
        Me.dtInitOfferPeriod.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dtInitOfferPeriod.Name = "dtInitOfferPeriod"
        Me.dtInitOfferPeriod.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtInitOfferPeriod.Properties.Appearance.Options.UseBackColor = True
        Me.dtInitOfferPeriod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInitOfferPeriod.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtInitOfferPeriod.Size = New System.Drawing.Size(175, 22)
        Me.dtInitOfferPeriod.TabIndex = 178
        dvpPageFundInfo_2.SetValidationRule(dtInitOfferPeriod, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'LblInitialOfferPrice
        '
        Me.LblInitialOfferPrice.AutoSize = True
        Me.LblInitialOfferPrice.BackColor = System.Drawing.Color.Transparent
        Me.LblInitialOfferPrice.Location = New System.Drawing.Point(384, 469)
        Me.LblInitialOfferPrice.Name = "LblInitialOfferPrice"
        Me.LblInitialOfferPrice.Size = New System.Drawing.Size(114, 17)
        Me.LblInitialOfferPrice.TabIndex = 187
        Me.LblInitialOfferPrice.Text = "LblInitialOfferPrice"
        '
        'LblEndInitialOffer
        '
        Me.LblEndInitialOffer.AutoSize = True
        Me.LblEndInitialOffer.BackColor = System.Drawing.Color.Transparent
        Me.LblEndInitialOffer.Location = New System.Drawing.Point(384, 436)
        Me.LblEndInitialOffer.Name = "LblEndInitialOffer"
        Me.LblEndInitialOffer.Size = New System.Drawing.Size(109, 17)
        Me.LblEndInitialOffer.TabIndex = 186
        Me.LblEndInitialOffer.Text = "LblEndInitialOffer"
        '
        'txtInitOfferPrice
        '
        Me.txtInitOfferPrice.Location = New System.Drawing.Point(548, 465)
        Me.txtInitOfferPrice.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtInitOfferPrice.Name = "txtInitOfferPrice"
        Me.txtInitOfferPrice.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtInitOfferPrice.Properties.Appearance.Options.UseBackColor = True
        Me.txtInitOfferPrice.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtInitOfferPrice.Properties.MaxLength = 32
        Me.txtInitOfferPrice.Size = New System.Drawing.Size(175, 22)
        Me.txtInitOfferPrice.TabIndex = 179
        dvpPageFundInfo_2.SetValidationRule(txtInitOfferPrice, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'LblUPCapSettLeg
        '
        Me.LblUPCapSettLeg.AutoSize = True
        Me.LblUPCapSettLeg.BackColor = System.Drawing.Color.Transparent
        Me.LblUPCapSettLeg.Location = New System.Drawing.Point(384, 404)
        Me.LblUPCapSettLeg.Name = "LblUPCapSettLeg"
        Me.LblUPCapSettLeg.Size = New System.Drawing.Size(113, 17)
        Me.LblUPCapSettLeg.TabIndex = 185
        Me.LblUPCapSettLeg.Text = "LblUPCapSettLeg"
        '
        'txtUPCapSettLef
        '
        Me.txtUPCapSettLef.Location = New System.Drawing.Point(548, 401)
        Me.txtUPCapSettLef.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtUPCapSettLef.Name = "txtUPCapSettLef"
        Me.txtUPCapSettLef.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtUPCapSettLef.Properties.Appearance.Options.UseBackColor = True
        Me.txtUPCapSettLef.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtUPCapSettLef.Properties.MaxLength = 15
        Me.txtUPCapSettLef.Size = New System.Drawing.Size(175, 22)
        Me.txtUPCapSettLef.TabIndex = 177
        dvpPageFundInfo_2.SetValidationRule(txtUPCapSettLef, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'txtBondInternalLimit
        '
        Me.txtBondInternalLimit.Location = New System.Drawing.Point(548, 369)
        Me.txtBondInternalLimit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBondInternalLimit.Name = "txtBondInternalLimit"
        Me.txtBondInternalLimit.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtBondInternalLimit.Properties.Appearance.Options.UseBackColor = True
        Me.txtBondInternalLimit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtBondInternalLimit.Properties.MaxLength = 15
        Me.txtBondInternalLimit.Size = New System.Drawing.Size(175, 22)
        Me.txtBondInternalLimit.TabIndex = 176
        dvpPageFundInfo_2.SetValidationRule(txtBondInternalLimit, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'LblBndIntLimit
        '
        Me.LblBndIntLimit.AutoSize = True
        Me.LblBndIntLimit.BackColor = System.Drawing.Color.Transparent
        Me.LblBndIntLimit.Location = New System.Drawing.Point(384, 372)
        Me.LblBndIntLimit.Name = "LblBndIntLimit"
        Me.LblBndIntLimit.Size = New System.Drawing.Size(94, 17)
        Me.LblBndIntLimit.TabIndex = 184
        Me.LblBndIntLimit.Text = "LblBndIntLimit"
        '
        'txtIndexBenchMark
        '
        Me.txtIndexBenchMark.Location = New System.Drawing.Point(548, 337)
        Me.txtIndexBenchMark.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtIndexBenchMark.Name = "txtIndexBenchMark"
        Me.txtIndexBenchMark.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtIndexBenchMark.Properties.Appearance.Options.UseBackColor = True
        Me.txtIndexBenchMark.Properties.MaxLength = 15
        Me.txtIndexBenchMark.Size = New System.Drawing.Size(175, 22)
        Me.txtIndexBenchMark.TabIndex = 175
        dvpPageFundInfo_2.SetValidationRule(txtIndexBenchMark, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'CmbUTFlag
        '
        Me.CmbUTFlag.Location = New System.Drawing.Point(177, 401)
        Me.CmbUTFlag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbUTFlag.Name = "CmbUTFlag"
        Me.CmbUTFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbUTFlag.Properties.Appearance.Options.UseBackColor = True
        Me.CmbUTFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbUTFlag.Properties.Items.AddRange(New Object() {"0 - SMF", "1 - UTF"})
        Me.CmbUTFlag.Size = New System.Drawing.Size(175, 22)
        Me.CmbUTFlag.TabIndex = 172
        dvpPageFundInfo_2.SetValidationRule(CmbUTFlag, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'CmbForeignFlag
        '
        Me.CmbForeignFlag.Location = New System.Drawing.Point(177, 369)
        Me.CmbForeignFlag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbForeignFlag.Name = "CmbForeignFlag"
        Me.CmbForeignFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbForeignFlag.Properties.Appearance.Options.UseBackColor = True
        Me.CmbForeignFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbForeignFlag.Properties.Items.AddRange(New Object() {"0 - Cannot Invest", "1 - Can Invest"})
        Me.CmbForeignFlag.Size = New System.Drawing.Size(175, 22)
        Me.CmbForeignFlag.TabIndex = 171
        dvpPageFundInfo_2.SetValidationRule(CmbForeignFlag, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'CmbSpecialValuation
        '
        Me.CmbSpecialValuation.Location = New System.Drawing.Point(177, 337)
        Me.CmbSpecialValuation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbSpecialValuation.Name = "CmbSpecialValuation"
        Me.CmbSpecialValuation.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbSpecialValuation.Properties.Appearance.Options.UseBackColor = True
        Me.CmbSpecialValuation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbSpecialValuation.Properties.Items.AddRange(New Object() {"0 - Not Applicable", "1 - Saturday Valuation", "2 - Special Valuation"})
        Me.CmbSpecialValuation.Size = New System.Drawing.Size(175, 22)
        Me.CmbSpecialValuation.TabIndex = 170
        dvpPageFundInfo_2.SetValidationRule(CmbSpecialValuation, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'LblIndexBenchMarkPerc
        '
        Me.LblIndexBenchMarkPerc.AutoSize = True
        Me.LblIndexBenchMarkPerc.BackColor = System.Drawing.Color.Transparent
        Me.LblIndexBenchMarkPerc.Location = New System.Drawing.Point(384, 340)
        Me.LblIndexBenchMarkPerc.Name = "LblIndexBenchMarkPerc"
        Me.LblIndexBenchMarkPerc.Size = New System.Drawing.Size(154, 17)
        Me.LblIndexBenchMarkPerc.TabIndex = 183
        Me.LblIndexBenchMarkPerc.Text = "LblIndexBenchMarkPerc"
        '
        'LblUTFlag
        '
        Me.LblUTFlag.AutoSize = True
        Me.LblUTFlag.BackColor = System.Drawing.Color.Transparent
        Me.LblUTFlag.Location = New System.Drawing.Point(14, 404)
        Me.LblUTFlag.Name = "LblUTFlag"
        Me.LblUTFlag.Size = New System.Drawing.Size(66, 17)
        Me.LblUTFlag.TabIndex = 182
        Me.LblUTFlag.Text = "LblUTFlag"
        '
        'LblForeignFlag
        '
        Me.LblForeignFlag.AutoSize = True
        Me.LblForeignFlag.BackColor = System.Drawing.Color.Transparent
        Me.LblForeignFlag.Location = New System.Drawing.Point(14, 369)
        Me.LblForeignFlag.Name = "LblForeignFlag"
        Me.LblForeignFlag.Size = New System.Drawing.Size(94, 17)
        Me.LblForeignFlag.TabIndex = 181
        Me.LblForeignFlag.Text = "LblForeignFlag"
        '
        'LblSpecialValuation
        '
        Me.LblSpecialValuation.AutoSize = True
        Me.LblSpecialValuation.BackColor = System.Drawing.Color.Transparent
        Me.LblSpecialValuation.Location = New System.Drawing.Point(14, 338)
        Me.LblSpecialValuation.Name = "LblSpecialValuation"
        Me.LblSpecialValuation.Size = New System.Drawing.Size(121, 17)
        Me.LblSpecialValuation.TabIndex = 180
        Me.LblSpecialValuation.Text = "LblSpecialValuation"
        '
        'LblInactiveDate
        '
        Me.LblInactiveDate.AutoSize = True
        Me.LblInactiveDate.BackColor = System.Drawing.Color.Transparent
        Me.LblInactiveDate.Location = New System.Drawing.Point(14, 242)
        Me.LblInactiveDate.Name = "LblInactiveDate"
        Me.LblInactiveDate.Size = New System.Drawing.Size(102, 17)
        Me.LblInactiveDate.TabIndex = 169
        Me.LblInactiveDate.Text = "LblInactiveDate"
        '
        'dtInactiveDate
        '
        Me.dtInactiveDate.EditValue = Nothing
        Me.dtInactiveDate.Location = New System.Drawing.Point(177, 242)
        Me.dtInactiveDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dtInactiveDate.Name = "dtInactiveDate"
        Me.dtInactiveDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtInactiveDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtInactiveDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInactiveDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtInactiveDate.Size = New System.Drawing.Size(146, 22)
        Me.dtInactiveDate.TabIndex = 152
        dvpPageFundInfo_2.SetValidationRule(dtInactiveDate, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'CmbFWDValuMethod
        '
        Me.CmbFWDValuMethod.Location = New System.Drawing.Point(548, 178)
        Me.CmbFWDValuMethod.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbFWDValuMethod.Name = "CmbFWDValuMethod"
        Me.CmbFWDValuMethod.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbFWDValuMethod.Properties.Appearance.Options.UseBackColor = True
        Me.CmbFWDValuMethod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbFWDValuMethod.Properties.Items.AddRange(New Object() {"0 - Price", "1 - Compounding Line", "2 - Straight Line"})
        Me.CmbFWDValuMethod.Size = New System.Drawing.Size(175, 22)
        Me.CmbFWDValuMethod.TabIndex = 155
        dvpPageFundInfo_2.SetValidationRule(CmbFWDValuMethod, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'LblFWDValuMethod
        '
        Me.LblFWDValuMethod.AutoSize = True
        Me.LblFWDValuMethod.BackColor = System.Drawing.Color.Transparent
        Me.LblFWDValuMethod.Location = New System.Drawing.Point(384, 181)
        Me.LblFWDValuMethod.Name = "LblFWDValuMethod"
        Me.LblFWDValuMethod.Size = New System.Drawing.Size(127, 17)
        Me.LblFWDValuMethod.TabIndex = 168
        Me.LblFWDValuMethod.Text = "LblFWDValuMethod"
        '
        'CmbEQTProcess
        '
        Me.CmbEQTProcess.Location = New System.Drawing.Point(548, 274)
        Me.CmbEQTProcess.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbEQTProcess.Name = "CmbEQTProcess"
        Me.CmbEQTProcess.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEQTProcess.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEQTProcess.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbEQTProcess.Properties.Items.AddRange(New Object() {"0 - Parcel", "1 - Average"})
        Me.CmbEQTProcess.Size = New System.Drawing.Size(175, 22)
        Me.CmbEQTProcess.TabIndex = 158
        dvpPageFundInfo_2.SetValidationRule(CmbEQTProcess, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'LblEQTProcess
        '
        Me.LblEQTProcess.AutoSize = True
        Me.LblEQTProcess.BackColor = System.Drawing.Color.Transparent
        Me.LblEQTProcess.Location = New System.Drawing.Point(384, 277)
        Me.LblEQTProcess.Name = "LblEQTProcess"
        Me.LblEQTProcess.Size = New System.Drawing.Size(98, 17)
        Me.LblEQTProcess.TabIndex = 166
        Me.LblEQTProcess.Text = "LblEQTProcess"
        '
        'CmbFundCycle
        '
        Me.CmbFundCycle.Location = New System.Drawing.Point(548, 210)
        Me.CmbFundCycle.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbFundCycle.Name = "CmbFundCycle"
        Me.CmbFundCycle.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbFundCycle.Properties.Appearance.Options.UseBackColor = True
        Me.CmbFundCycle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbFundCycle.Properties.DropDownRows = 8
        Me.CmbFundCycle.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbFundCycle.Properties.HotTrackItems = False
        Me.CmbFundCycle.Properties.NullText = ""
        Me.CmbFundCycle.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbFundCycle.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbFundCycle.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbFundCycle.Size = New System.Drawing.Size(175, 22)
        Me.CmbFundCycle.TabIndex = 156
        dvpPageFundInfo_2.SetValidationRule(CmbFundCycle, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'CmbIndexBenchMark
        '
        Me.CmbIndexBenchMark.Location = New System.Drawing.Point(548, 306)
        Me.CmbIndexBenchMark.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbIndexBenchMark.Name = "CmbIndexBenchMark"
        Me.CmbIndexBenchMark.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbIndexBenchMark.Properties.Appearance.Options.UseBackColor = True
        Me.CmbIndexBenchMark.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(CType(4, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.CmbIndexBenchMark.Properties.DropDownRows = 8
        Me.CmbIndexBenchMark.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbIndexBenchMark.Properties.HotTrackItems = False
        Me.CmbIndexBenchMark.Properties.MaxLength = 20
        Me.CmbIndexBenchMark.Properties.NullText = ""
        Me.CmbIndexBenchMark.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbIndexBenchMark.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbIndexBenchMark.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbIndexBenchMark.Size = New System.Drawing.Size(175, 22)
        Me.CmbIndexBenchMark.TabIndex = 159
        dvpPageFundInfo_2.SetValidationRule(CmbIndexBenchMark, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'CmbBondProcess
        '
        Me.CmbBondProcess.Location = New System.Drawing.Point(548, 242)
        Me.CmbBondProcess.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbBondProcess.Name = "CmbBondProcess"
        Me.CmbBondProcess.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbBondProcess.Properties.Appearance.Options.UseBackColor = True
        Me.CmbBondProcess.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbBondProcess.Properties.Items.AddRange(New Object() {"0 - Parcel", "1 - Average"})
        Me.CmbBondProcess.Size = New System.Drawing.Size(175, 22)
        Me.CmbBondProcess.TabIndex = 157
        dvpPageFundInfo_2.SetValidationRule(CmbBondProcess, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'CmbBondMonitorFlag
        '
        Me.CmbBondMonitorFlag.Location = New System.Drawing.Point(177, 306)
        Me.CmbBondMonitorFlag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbBondMonitorFlag.Name = "CmbBondMonitorFlag"
        Me.CmbBondMonitorFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbBondMonitorFlag.Properties.Appearance.Options.UseBackColor = True
        Me.CmbBondMonitorFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbBondMonitorFlag.Properties.Items.AddRange(New Object() {"N/A", "Market Value", "Cost", "BookValue", "Clean Market Value"})
        Me.CmbBondMonitorFlag.Size = New System.Drawing.Size(175, 22)
        Me.CmbBondMonitorFlag.TabIndex = 154
        dvpPageFundInfo_2.SetValidationRule(CmbBondMonitorFlag, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'CmbEquityMonitorFlag
        '
        Me.CmbEquityMonitorFlag.Location = New System.Drawing.Point(177, 274)
        Me.CmbEquityMonitorFlag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbEquityMonitorFlag.Name = "CmbEquityMonitorFlag"
        Me.CmbEquityMonitorFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEquityMonitorFlag.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEquityMonitorFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbEquityMonitorFlag.Properties.Items.AddRange(New Object() {"N/A", "Market Value", "Cost"})
        Me.CmbEquityMonitorFlag.Size = New System.Drawing.Size(175, 22)
        Me.CmbEquityMonitorFlag.TabIndex = 153
        dvpPageFundInfo_2.SetValidationRule(CmbEquityMonitorFlag, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'dtNormalFinancialYearEnd
        '
        Me.dtNormalFinancialYearEnd.EditValue = Nothing
        Me.dtNormalFinancialYearEnd.Location = New System.Drawing.Point(177, 210)
        Me.dtNormalFinancialYearEnd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dtNormalFinancialYearEnd.Name = "dtNormalFinancialYearEnd"
        Me.dtNormalFinancialYearEnd.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtNormalFinancialYearEnd.Properties.Appearance.Options.UseBackColor = True
        Me.dtNormalFinancialYearEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtNormalFinancialYearEnd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtNormalFinancialYearEnd.Size = New System.Drawing.Size(146, 22)
        Me.dtNormalFinancialYearEnd.TabIndex = 151
        dvpPageFundInfo_2.SetValidationRule(dtNormalFinancialYearEnd, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'dtFinanceYearEnd
        '
        Me.dtFinanceYearEnd.EditValue = Nothing
        Me.dtFinanceYearEnd.Location = New System.Drawing.Point(177, 178)
        Me.dtFinanceYearEnd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dtFinanceYearEnd.Name = "dtFinanceYearEnd"
        Me.dtFinanceYearEnd.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtFinanceYearEnd.Properties.Appearance.Options.UseBackColor = True
        Me.dtFinanceYearEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinanceYearEnd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtFinanceYearEnd.Size = New System.Drawing.Size(146, 22)
        Me.dtFinanceYearEnd.TabIndex = 150
        dvpPageFundInfo_2.SetValidationRule(dtFinanceYearEnd, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'LblIndexBenchMark
        '
        Me.LblIndexBenchMark.AutoSize = True
        Me.LblIndexBenchMark.BackColor = System.Drawing.Color.Transparent
        Me.LblIndexBenchMark.Location = New System.Drawing.Point(384, 309)
        Me.LblIndexBenchMark.Name = "LblIndexBenchMark"
        Me.LblIndexBenchMark.Size = New System.Drawing.Size(127, 17)
        Me.LblIndexBenchMark.TabIndex = 167
        Me.LblIndexBenchMark.Text = "LblIndexBenchMark"
        '
        'LblBndProcess
        '
        Me.LblBndProcess.AutoSize = True
        Me.LblBndProcess.BackColor = System.Drawing.Color.Transparent
        Me.LblBndProcess.Location = New System.Drawing.Point(384, 245)
        Me.LblBndProcess.Name = "LblBndProcess"
        Me.LblBndProcess.Size = New System.Drawing.Size(96, 17)
        Me.LblBndProcess.TabIndex = 164
        Me.LblBndProcess.Text = "LblBndProcess"
        '
        'LblFundCycle
        '
        Me.LblFundCycle.AutoSize = True
        Me.LblFundCycle.BackColor = System.Drawing.Color.Transparent
        Me.LblFundCycle.Location = New System.Drawing.Point(384, 213)
        Me.LblFundCycle.Name = "LblFundCycle"
        Me.LblFundCycle.Size = New System.Drawing.Size(89, 17)
        Me.LblFundCycle.TabIndex = 165
        Me.LblFundCycle.Text = "LblFundCycle"
        '
        'LblBndMonitorFlag
        '
        Me.LblBndMonitorFlag.AutoSize = True
        Me.LblBndMonitorFlag.BackColor = System.Drawing.Color.Transparent
        Me.LblBndMonitorFlag.Location = New System.Drawing.Point(14, 306)
        Me.LblBndMonitorFlag.Name = "LblBndMonitorFlag"
        Me.LblBndMonitorFlag.Size = New System.Drawing.Size(119, 17)
        Me.LblBndMonitorFlag.TabIndex = 163
        Me.LblBndMonitorFlag.Text = "LblBndMonitorFlag"
        '
        'LblNomineeFYEnd
        '
        Me.LblNomineeFYEnd.AutoSize = True
        Me.LblNomineeFYEnd.BackColor = System.Drawing.Color.Transparent
        Me.LblNomineeFYEnd.Location = New System.Drawing.Point(14, 210)
        Me.LblNomineeFYEnd.Name = "LblNomineeFYEnd"
        Me.LblNomineeFYEnd.Size = New System.Drawing.Size(117, 17)
        Me.LblNomineeFYEnd.TabIndex = 160
        Me.LblNomineeFYEnd.Text = "LblNomineeFYEnd"
        '
        'LblEqtMonitorFlag
        '
        Me.LblEqtMonitorFlag.AutoSize = True
        Me.LblEqtMonitorFlag.BackColor = System.Drawing.Color.Transparent
        Me.LblEqtMonitorFlag.Location = New System.Drawing.Point(14, 274)
        Me.LblEqtMonitorFlag.Name = "LblEqtMonitorFlag"
        Me.LblEqtMonitorFlag.Size = New System.Drawing.Size(116, 17)
        Me.LblEqtMonitorFlag.TabIndex = 161
        Me.LblEqtMonitorFlag.Text = "LblEqtMonitorFlag"
        '
        'LblFYEnd
        '
        Me.LblFYEnd.AutoSize = True
        Me.LblFYEnd.BackColor = System.Drawing.Color.Transparent
        Me.LblFYEnd.Location = New System.Drawing.Point(14, 178)
        Me.LblFYEnd.Name = "LblFYEnd"
        Me.LblFYEnd.Size = New System.Drawing.Size(64, 17)
        Me.LblFYEnd.TabIndex = 162
        Me.LblFYEnd.Text = "LblFYEnd"
        '
        'LblDEVSource
        '
        Me.LblDEVSource.AutoSize = True
        Me.LblDEVSource.BackColor = System.Drawing.Color.Transparent
        Me.LblDEVSource.Location = New System.Drawing.Point(14, 81)
        Me.LblDEVSource.Name = "LblDEVSource"
        Me.LblDEVSource.Size = New System.Drawing.Size(94, 17)
        Me.LblDEVSource.TabIndex = 149
        Me.LblDEVSource.Text = "LblDEVSource"
        '
        'CmbDEVSource
        '
        Me.CmbDEVSource.Location = New System.Drawing.Point(177, 78)
        Me.CmbDEVSource.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbDEVSource.Name = "CmbDEVSource"
        Me.CmbDEVSource.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbDEVSource.Properties.Appearance.Options.UseBackColor = True
        Me.CmbDEVSource.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbDEVSource.Properties.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.CmbDEVSource.Size = New System.Drawing.Size(175, 22)
        Me.CmbDEVSource.TabIndex = 132
        dvpPageFundInfo_2.SetValidationRule(CmbDEVSource, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'CmbValuationMethod
        '
        Me.CmbValuationMethod.Location = New System.Drawing.Point(548, 142)
        Me.CmbValuationMethod.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbValuationMethod.Name = "CmbValuationMethod"
        Me.CmbValuationMethod.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbValuationMethod.Properties.Appearance.Options.UseBackColor = True
        Me.CmbValuationMethod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbValuationMethod.Properties.Items.AddRange(New Object() {"0 - Market Value", "1 - Book Value"})
        Me.CmbValuationMethod.Size = New System.Drawing.Size(175, 22)
        Me.CmbValuationMethod.TabIndex = 139
        dvpPageFundInfo_2.SetValidationRule(CmbValuationMethod, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'LblExtBankAccNo
        '
        Me.LblExtBankAccNo.AutoSize = True
        Me.LblExtBankAccNo.BackColor = System.Drawing.Color.Transparent
        Me.LblExtBankAccNo.Location = New System.Drawing.Point(384, 113)
        Me.LblExtBankAccNo.Name = "LblExtBankAccNo"
        Me.LblExtBankAccNo.Size = New System.Drawing.Size(115, 17)
        Me.LblExtBankAccNo.TabIndex = 148
        Me.LblExtBankAccNo.Text = "LblExtBankAccNo"
        '
        'txtExternalBankAccNo
        '
        Me.txtExternalBankAccNo.Location = New System.Drawing.Point(548, 110)
        Me.txtExternalBankAccNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtExternalBankAccNo.Name = "txtExternalBankAccNo"
        Me.txtExternalBankAccNo.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtExternalBankAccNo.Properties.Appearance.Options.UseBackColor = True
        Me.txtExternalBankAccNo.Properties.MaxLength = 30
        Me.txtExternalBankAccNo.Size = New System.Drawing.Size(175, 22)
        Me.txtExternalBankAccNo.TabIndex = 138
        dvpPageFundInfo_2.SetValidationRule(txtExternalBankAccNo, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "This value is not valid"})
        '
        'CmbIslamicFund
        '
        Me.CmbIslamicFund.Location = New System.Drawing.Point(548, 78)
        Me.CmbIslamicFund.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbIslamicFund.Name = "CmbIslamicFund"
        Me.CmbIslamicFund.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbIslamicFund.Properties.Appearance.Options.UseBackColor = True
        Me.CmbIslamicFund.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbIslamicFund.Properties.Items.AddRange(New Object() {"No", "Yes"})
        Me.CmbIslamicFund.Size = New System.Drawing.Size(175, 22)
        Me.CmbIslamicFund.TabIndex = 137
    End Sub
End Class
