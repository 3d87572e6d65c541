Partial Class FormStockWizard
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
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
        Dim ConditionValidationRule21 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule22 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.calDerClearingFee.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calDerClearingFee.Properties.Mask.EditMask = "###,###,##0.00;(###,###,##0.00)"
        Me.calDerClearingFee.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calDerClearingFee.Size = New System.Drawing.Size(111, 20)
        Me.calDerClearingFee.TabIndex = 13
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpDerFA.SetValidationRule(Me.calDerClearingFee, ConditionValidationRule4)
        '
        'lblFutSpreadDeposit
        '
        Me.lblFutSpreadDeposit.Location = New System.Drawing.Point(11, 161)
        Me.lblFutSpreadDeposit.Name = "lblFutSpreadDeposit"
        Me.lblFutSpreadDeposit.Size = New System.Drawing.Size(96, 13)
        Me.lblFutSpreadDeposit.TabIndex = 14
        Me.lblFutSpreadDeposit.Text = "lblFutSpreadDeposit"
        '
        'calDerSpreadDeposit
        '
        Me.calDerSpreadDeposit.Location = New System.Drawing.Point(153, 158)
        Me.calDerSpreadDeposit.Name = "calDerSpreadDeposit"
        Me.calDerSpreadDeposit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.calDerSpreadDeposit.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calDerSpreadDeposit.Properties.Appearance.Options.UseBackColor = True
        Me.calDerSpreadDeposit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calDerSpreadDeposit.Properties.Mask.EditMask = "###,###,##0.00;(###,###,##0.00)"
        Me.calDerSpreadDeposit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calDerSpreadDeposit.Size = New System.Drawing.Size(111, 20)
        Me.calDerSpreadDeposit.TabIndex = 12
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.dvpDerFA.SetValidationRule(Me.calDerSpreadDeposit, ConditionValidationRule5)
        '
        'TPDOP
        '
        Me.TPDOP.Controls.Add(Me.GrpOption)
        Me.TPDOP.Name = "TPDOP"
        Me.TPDOP.Size = New System.Drawing.Size(577, 247)
        Me.TPDOP.Text = "TPDOP"
        '
        'GrpOption
        '
        Me.GrpOption.Controls.Add(Me.dtpDerOPMaturityDate)
        Me.GrpOption.Controls.Add(Me.lblOptMaturityDate)
        Me.GrpOption.Controls.Add(Me.lblOptStrikePrice)
        Me.GrpOption.Controls.Add(Me.CmbDerOptPC)
        Me.GrpOption.Controls.Add(Me.CalcDerOPStrikePrice)
        Me.GrpOption.Controls.Add(Me.lblOptPutCall)
        Me.GrpOption.Controls.Add(Me.CmbDerOptAE)
        Me.GrpOption.Controls.Add(Me.lblOptType)
        Me.GrpOption.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrpOption.Location = New System.Drawing.Point(0, 0)
        Me.GrpOption.Name = "GrpOption"
        Me.GrpOption.Size = New System.Drawing.Size(577, 247)
        Me.GrpOption.TabIndex = 0
        Me.GrpOption.Text = "GrpOption"
        '
        'dtpDerOPMaturityDate
        '
        Me.dtpDerOPMaturityDate.EditValue = Nothing
        Me.dtpDerOPMaturityDate.Location = New System.Drawing.Point(158, 31)
        Me.dtpDerOPMaturityDate.Name = "dtpDerOPMaturityDate"
        Me.dtpDerOPMaturityDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpDerOPMaturityDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpDerOPMaturityDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpDerOPMaturityDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpDerOPMaturityDate.Size = New System.Drawing.Size(125, 20)
        Me.dtpDerOPMaturityDate.TabIndex = 15
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.dvpDerOP.SetValidationRule(Me.dtpDerOPMaturityDate, ConditionValidationRule6)
        '
        'lblOptMaturityDate
        '
        Me.lblOptMaturityDate.Location = New System.Drawing.Point(16, 34)
        Me.lblOptMaturityDate.Name = "lblOptMaturityDate"
        Me.lblOptMaturityDate.Size = New System.Drawing.Size(91, 13)
        Me.lblOptMaturityDate.TabIndex = 40
        Me.lblOptMaturityDate.Text = "lblOptMaturityDate"
        '
        'lblOptStrikePrice
        '
        Me.lblOptStrikePrice.Location = New System.Drawing.Point(16, 112)
        Me.lblOptStrikePrice.Name = "lblOptStrikePrice"
        Me.lblOptStrikePrice.Size = New System.Drawing.Size(78, 13)
        Me.lblOptStrikePrice.TabIndex = 17
        Me.lblOptStrikePrice.Text = "lblOptStrikePrice"
        '
        'CmbDerOptPC
        '
        Me.CmbDerOptPC.EditValue = "N/A"
        Me.CmbDerOptPC.Location = New System.Drawing.Point(158, 57)
        Me.CmbDerOptPC.Name = "CmbDerOptPC"
        Me.CmbDerOptPC.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CmbDerOptPC.Properties.Appearance.Options.UseBackColor = True
        Me.CmbDerOptPC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbDerOptPC.Properties.NullText = "N/A"
        Me.CmbDerOptPC.Size = New System.Drawing.Size(75, 20)
        Me.CmbDerOptPC.TabIndex = 16
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.dvpDerOP.SetValidationRule(Me.CmbDerOptPC, ConditionValidationRule7)
        '
        'CalcDerOPStrikePrice
        '
        Me.CalcDerOPStrikePrice.Location = New System.Drawing.Point(158, 109)
        Me.CalcDerOPStrikePrice.Name = "CalcDerOPStrikePrice"
        Me.CalcDerOPStrikePrice.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CalcDerOPStrikePrice.Properties.Appearance.Options.UseBackColor = True
        Me.CalcDerOPStrikePrice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcDerOPStrikePrice.Properties.NullText = "0"
        Me.CalcDerOPStrikePrice.Size = New System.Drawing.Size(150, 20)
        Me.CalcDerOPStrikePrice.TabIndex = 18
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        ConditionValidationRule8.Value1 = 0
        Me.dvpDerOP.SetValidationRule(Me.CalcDerOPStrikePrice, ConditionValidationRule8)
        '
        'lblOptPutCall
        '
        Me.lblOptPutCall.Location = New System.Drawing.Point(16, 64)
        Me.lblOptPutCall.Name = "lblOptPutCall"
        Me.lblOptPutCall.Size = New System.Drawing.Size(61, 13)
        Me.lblOptPutCall.TabIndex = 0
        Me.lblOptPutCall.Text = "lblOptPutCall"
        '
        'CmbDerOptAE
        '
        Me.CmbDerOptAE.EditValue = "A"
        Me.CmbDerOptAE.Location = New System.Drawing.Point(158, 83)
        Me.CmbDerOptAE.Name = "CmbDerOptAE"
        Me.CmbDerOptAE.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbDerOptAE.Properties.Appearance.Options.UseBackColor = True
        Me.CmbDerOptAE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbDerOptAE.Properties.NullText = "A"
        Me.CmbDerOptAE.Size = New System.Drawing.Size(125, 20)
        Me.CmbDerOptAE.TabIndex = 17
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.dvpDerOP.SetValidationRule(Me.CmbDerOptAE, ConditionValidationRule9)
        '
        'lblOptType
        '
        Me.lblOptType.Location = New System.Drawing.Point(16, 86)
        Me.lblOptType.Name = "lblOptType"
        Me.lblOptType.Size = New System.Drawing.Size(52, 13)
        Me.lblOptType.TabIndex = 1
        Me.lblOptType.Text = "lblOptType"
        '
        'TPDRS
        '
        Me.TPDRS.Controls.Add(Me.GrpRS)
        Me.TPDRS.Name = "TPDRS"
        Me.TPDRS.PageVisible = False
        Me.TPDRS.Size = New System.Drawing.Size(577, 247)
        Me.TPDRS.Text = "TPDRS"
        '
        'GrpRS
        '
        Me.GrpRS.Controls.Add(Me.cmbDerRSBasis)
        Me.GrpRS.Controls.Add(Me.lblIRSBasis)
        Me.GrpRS.Controls.Add(Me.cmbDerRSFloatCurr)
        Me.GrpRS.Controls.Add(Me.lblIRSFloatCurrency)
        Me.GrpRS.Controls.Add(Me.cmbDerRSFixCurr)
        Me.GrpRS.Controls.Add(Me.lblIRSFixCurrency)
        Me.GrpRS.Controls.Add(Me.lblIRSRateIndex)
        Me.GrpRS.Controls.Add(Me.RadioDerRSRateIndex)
        Me.GrpRS.Controls.Add(Me.CalcDerRSFrecuency)
        Me.GrpRS.Controls.Add(Me.lblIRSFrequency)
        Me.GrpRS.Controls.Add(Me.dtpDerRSLCD)
        Me.GrpRS.Controls.Add(Me.lblIRSLCDDate)
        Me.GrpRS.Controls.Add(Me.dtpDerRSNCD)
        Me.GrpRS.Controls.Add(Me.lblIRSNCDDate)
        Me.GrpRS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrpRS.FireScrollEventOnMouseWheel = True
        Me.GrpRS.Location = New System.Drawing.Point(0, 0)
        Me.GrpRS.Name = "GrpRS"
        Me.GrpRS.Size = New System.Drawing.Size(577, 247)
        Me.GrpRS.TabIndex = 3
        Me.GrpRS.Text = "GrpRS"
        '
        'cmbDerRSBasis
        '
        Me.cmbDerRSBasis.EditValue = "No"
        Me.cmbDerRSBasis.Location = New System.Drawing.Point(155, 188)
        Me.cmbDerRSBasis.Name = "cmbDerRSBasis"
        Me.cmbDerRSBasis.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbDerRSBasis.Properties.Appearance.Options.UseBackColor = True
        Me.cmbDerRSBasis.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDerRSBasis.Properties.NullText = "0"
        Me.cmbDerRSBasis.Size = New System.Drawing.Size(150, 20)
        Me.cmbDerRSBasis.TabIndex = 25
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule10.ErrorText = "This value is not valid"
        Me.dvpDerFA.SetValidationRule(Me.cmbDerRSBasis, ConditionValidationRule10)
        '
        'lblIRSBasis
        '
        Me.lblIRSBasis.Location = New System.Drawing.Point(13, 191)
        Me.lblIRSBasis.Name = "lblIRSBasis"
        Me.lblIRSBasis.Size = New System.Drawing.Size(51, 13)
        Me.lblIRSBasis.TabIndex = 46
        Me.lblIRSBasis.Text = "lblIRSBasis"
        '
        'cmbDerRSFloatCurr
        '
        Me.cmbDerRSFloatCurr.Location = New System.Drawing.Point(155, 162)
        Me.cmbDerRSFloatCurr.Name = "cmbDerRSFloatCurr"
        Me.cmbDerRSFloatCurr.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbDerRSFloatCurr.Properties.Appearance.Options.UseBackColor = True
        Me.cmbDerRSFloatCurr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cmbDerRSFloatCurr.Properties.DropDownRows = 8
        Me.cmbDerRSFloatCurr.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbDerRSFloatCurr.Properties.HotTrackItems = False
        Me.cmbDerRSFloatCurr.Properties.NullText = ""
        Me.cmbDerRSFloatCurr.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbDerRSFloatCurr.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbDerRSFloatCurr.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbDerRSFloatCurr.Size = New System.Drawing.Size(125, 20)
        Me.cmbDerRSFloatCurr.TabIndex = 24
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule11.ErrorText = "This value is not valid"
        Me.dvpDerRS.SetValidationRule(Me.cmbDerRSFloatCurr, ConditionValidationRule11)
        '
        'lblIRSFloatCurrency
        '
        Me.lblIRSFloatCurrency.Appearance.Options.UseTextOptions = True
        Me.lblIRSFloatCurrency.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblIRSFloatCurrency.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblIRSFloatCurrency.Location = New System.Drawing.Point(11, 158)
        Me.lblIRSFloatCurrency.Name = "lblIRSFloatCurrency"
        Me.lblIRSFloatCurrency.Size = New System.Drawing.Size(107, 27)
        Me.lblIRSFloatCurrency.TabIndex = 44
        Me.lblIRSFloatCurrency.Text = "lblIRSFloatCurrency"
        '
        'cmbDerRSFixCurr
        '
        Me.cmbDerRSFixCurr.Location = New System.Drawing.Point(155, 136)
        Me.cmbDerRSFixCurr.Name = "cmbDerRSFixCurr"
        Me.cmbDerRSFixCurr.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbDerRSFixCurr.Properties.Appearance.Options.UseBackColor = True
        Me.cmbDerRSFixCurr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cmbDerRSFixCurr.Properties.DropDownRows = 8
        Me.cmbDerRSFixCurr.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbDerRSFixCurr.Properties.HotTrackItems = False
        Me.cmbDerRSFixCurr.Properties.NullText = ""
        Me.cmbDerRSFixCurr.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbDerRSFixCurr.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbDerRSFixCurr.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbDerRSFixCurr.Size = New System.Drawing.Size(125, 20)
        Me.cmbDerRSFixCurr.TabIndex = 23
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "This value is not valid"
        Me.dvpDerRS.SetValidationRule(Me.cmbDerRSFixCurr, ConditionValidationRule12)
        '
        'lblIRSFixCurrency
        '
        Me.lblIRSFixCurrency.Appearance.Options.UseTextOptions = True
        Me.lblIRSFixCurrency.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblIRSFixCurrency.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblIRSFixCurrency.Location = New System.Drawing.Point(11, 132)
        Me.lblIRSFixCurrency.Name = "lblIRSFixCurrency"
        Me.lblIRSFixCurrency.Size = New System.Drawing.Size(92, 27)
        Me.lblIRSFixCurrency.TabIndex = 42
        Me.lblIRSFixCurrency.Text = "lblIRSFixCurrency"
        '
        'lblIRSRateIndex
        '
        Me.lblIRSRateIndex.Location = New System.Drawing.Point(11, 33)
        Me.lblIRSRateIndex.Name = "lblIRSRateIndex"
        Me.lblIRSRateIndex.Size = New System.Drawing.Size(78, 13)
        Me.lblIRSRateIndex.TabIndex = 39
        Me.lblIRSRateIndex.Text = "lblIRSRateIndex"
        '
        'RadioDerRSRateIndex
        '
        Me.RadioDerRSRateIndex.EditValue = "KLB"
        Me.RadioDerRSRateIndex.Location = New System.Drawing.Point(155, 23)
        Me.RadioDerRSRateIndex.Name = "RadioDerRSRateIndex"
        Me.RadioDerRSRateIndex.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("KLB", "KLIBOR"), New DevExpress.XtraEditors.Controls.RadioGroupItem("LIB", "LIBOR")})
        Me.RadioDerRSRateIndex.Size = New System.Drawing.Size(244, 29)
        Me.RadioDerRSRateIndex.TabIndex = 19
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule13.ErrorText = "This value is not valid"
        Me.dvpDerRS.SetValidationRule(Me.RadioDerRSRateIndex, ConditionValidationRule13)
        '
        'CalcDerRSFrecuency
        '
        Me.CalcDerRSFrecuency.Location = New System.Drawing.Point(155, 58)
        Me.CalcDerRSFrecuency.Name = "CalcDerRSFrecuency"
        Me.CalcDerRSFrecuency.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CalcDerRSFrecuency.Properties.Appearance.Options.UseBackColor = True
        Me.CalcDerRSFrecuency.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcDerRSFrecuency.Properties.NullText = "0"
        Me.CalcDerRSFrecuency.Size = New System.Drawing.Size(66, 20)
        Me.CalcDerRSFrecuency.TabIndex = 20
        ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule14.ErrorText = "This value is not valid"
        ConditionValidationRule14.Value1 = 0
        Me.dvpDerRS.SetValidationRule(Me.CalcDerRSFrecuency, ConditionValidationRule14)
        '
        'lblIRSFrequency
        '
        Me.lblIRSFrequency.Location = New System.Drawing.Point(13, 61)
        Me.lblIRSFrequency.Name = "lblIRSFrequency"
        Me.lblIRSFrequency.Size = New System.Drawing.Size(78, 13)
        Me.lblIRSFrequency.TabIndex = 4
        Me.lblIRSFrequency.Text = "lblIRSFrequency"
        '
        'dtpDerRSLCD
        '
        Me.dtpDerRSLCD.EditValue = New Date(3000, 1, 1, 0, 0, 0, 0)
        Me.dtpDerRSLCD.Location = New System.Drawing.Point(155, 84)
        Me.dtpDerRSLCD.Name = "dtpDerRSLCD"
        Me.dtpDerRSLCD.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpDerRSLCD.Properties.Appearance.Options.UseBackColor = True
        Me.dtpDerRSLCD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpDerRSLCD.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpDerRSLCD.Properties.Mask.EditMask = "dd-MMM-yyyy"
        Me.dtpDerRSLCD.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.dtpDerRSLCD.Properties.NullDate = New Date(3000, 1, 1, 0, 0, 0, 0)
        Me.dtpDerRSLCD.Properties.NullText = "01-Jan-3000"
        Me.dtpDerRSLCD.Size = New System.Drawing.Size(150, 20)
        Me.dtpDerRSLCD.TabIndex = 21
        '
        'lblIRSLCDDate
        '
        Me.lblIRSLCDDate.Location = New System.Drawing.Point(13, 87)
        Me.lblIRSLCDDate.Name = "lblIRSLCDDate"
        Me.lblIRSLCDDate.Size = New System.Drawing.Size(69, 13)
        Me.lblIRSLCDDate.TabIndex = 5
        Me.lblIRSLCDDate.Text = "lblIRSLCDDate"
        '
        'dtpDerRSNCD
        '
        Me.dtpDerRSNCD.EditValue = New Date(2010, 8, 30, 18, 26, 51, 0)
        Me.dtpDerRSNCD.Location = New System.Drawing.Point(155, 110)
        Me.dtpDerRSNCD.Name = "dtpDerRSNCD"
        Me.dtpDerRSNCD.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpDerRSNCD.Properties.Appearance.Options.UseBackColor = True
        Me.dtpDerRSNCD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpDerRSNCD.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpDerRSNCD.Properties.Mask.EditMask = "dd-MMM-yyyy"
        Me.dtpDerRSNCD.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.dtpDerRSNCD.Properties.NullDate = New Date(3000, 1, 1, 0, 0, 0, 0)
        Me.dtpDerRSNCD.Properties.NullText = "01-Jan-3000"
        Me.dtpDerRSNCD.Size = New System.Drawing.Size(150, 20)
        Me.dtpDerRSNCD.TabIndex = 22
        '
        'lblIRSNCDDate
        '
        Me.lblIRSNCDDate.Location = New System.Drawing.Point(13, 113)
        Me.lblIRSNCDDate.Name = "lblIRSNCDDate"
        Me.lblIRSNCDDate.Size = New System.Drawing.Size(71, 13)
        Me.lblIRSNCDDate.TabIndex = 7
        Me.lblIRSNCDDate.Text = "lblIRSNCDDate"
        '
        'TPDLN
        '
        Me.TPDLN.Controls.Add(Me.GrpDL)
        Me.TPDLN.Name = "TPDLN"
        Me.TPDLN.PageVisible = False
        Me.TPDLN.Size = New System.Drawing.Size(577, 247)
        Me.TPDLN.Text = "TPDLN"
        '
        'GrpDL
        '
        Me.GrpDL.Controls.Add(Me.txtDerLinkedAsset)
        Me.GrpDL.Controls.Add(Me.lblLnkLinkedAsset)
        Me.GrpDL.Controls.Add(Me.calDerLNInterestRate)
        Me.GrpDL.Controls.Add(Me.lblLnkInterestRate)
        Me.GrpDL.Controls.Add(Me.dtDerLNLCD)
        Me.GrpDL.Controls.Add(Me.lblLnkLCDDate)
        Me.GrpDL.Controls.Add(Me.dtDerLNNCD)
        Me.GrpDL.Controls.Add(Me.lblLnkNCDDate)
        Me.GrpDL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrpDL.Location = New System.Drawing.Point(0, 0)
        Me.GrpDL.Name = "GrpDL"
        Me.GrpDL.Size = New System.Drawing.Size(577, 247)
        Me.GrpDL.TabIndex = 0
        Me.GrpDL.Text = "GrpDL"
        '
        'txtDerLinkedAsset
        '
        Me.txtDerLinkedAsset.Location = New System.Drawing.Point(152, 49)
        Me.txtDerLinkedAsset.Name = "txtDerLinkedAsset"
        Me.txtDerLinkedAsset.Size = New System.Drawing.Size(150, 20)
        Me.txtDerLinkedAsset.TabIndex = 27
        '
        'lblLnkLinkedAsset
        '
        Me.lblLnkLinkedAsset.Location = New System.Drawing.Point(10, 52)
        Me.lblLnkLinkedAsset.Name = "lblLnkLinkedAsset"
        Me.lblLnkLinkedAsset.Size = New System.Drawing.Size(83, 13)
        Me.lblLnkLinkedAsset.TabIndex = 6
        Me.lblLnkLinkedAsset.Text = "lblLnkLinkedAsset"
        '
        'calDerLNInterestRate
        '
        Me.calDerLNInterestRate.Location = New System.Drawing.Point(152, 23)
        Me.calDerLNInterestRate.Name = "calDerLNInterestRate"
        Me.calDerLNInterestRate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calDerLNInterestRate.Properties.Appearance.Options.UseBackColor = True
        Me.calDerLNInterestRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calDerLNInterestRate.Properties.NullText = "0"
        Me.calDerLNInterestRate.Size = New System.Drawing.Size(150, 20)
        Me.calDerLNInterestRate.TabIndex = 26
        ConditionValidationRule15.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule15.ErrorText = "This value is not valid"
        ConditionValidationRule15.Value1 = 0
        Me.dvpDerLN.SetValidationRule(Me.calDerLNInterestRate, ConditionValidationRule15)
        '
        'lblLnkInterestRate
        '
        Me.lblLnkInterestRate.Location = New System.Drawing.Point(10, 26)
        Me.lblLnkInterestRate.Name = "lblLnkInterestRate"
        Me.lblLnkInterestRate.Size = New System.Drawing.Size(88, 13)
        Me.lblLnkInterestRate.TabIndex = 4
        Me.lblLnkInterestRate.Text = "lblLnkInterestRate"
        '
        'dtDerLNLCD
        '
        Me.dtDerLNLCD.EditValue = New Date(3000, 1, 1, 0, 0, 0, 0)
        Me.dtDerLNLCD.Location = New System.Drawing.Point(152, 75)
        Me.dtDerLNLCD.Name = "dtDerLNLCD"
        Me.dtDerLNLCD.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtDerLNLCD.Properties.Appearance.Options.UseBackColor = True
        Me.dtDerLNLCD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDerLNLCD.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDerLNLCD.Properties.Mask.EditMask = "dd-MMM-yyyy"
        Me.dtDerLNLCD.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.dtDerLNLCD.Properties.NullDate = New Date(3000, 1, 1, 0, 0, 0, 0)
        Me.dtDerLNLCD.Properties.NullText = "01-Jan-3000"
        Me.dtDerLNLCD.Size = New System.Drawing.Size(150, 20)
        Me.dtDerLNLCD.TabIndex = 28
        ConditionValidationRule16.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule16.ErrorText = "This value is not valid"
        Me.dvpDerLN.SetValidationRule(Me.dtDerLNLCD, ConditionValidationRule16)
        '
        'lblLnkLCDDate
        '
        Me.lblLnkLCDDate.Location = New System.Drawing.Point(10, 78)
        Me.lblLnkLCDDate.Name = "lblLnkLCDDate"
        Me.lblLnkLCDDate.Size = New System.Drawing.Size(68, 13)
        Me.lblLnkLCDDate.TabIndex = 5
        Me.lblLnkLCDDate.Text = "lblLnkLCDDate"
        '
        'dtDerLNNCD
        '
        Me.dtDerLNNCD.EditValue = New Date(2010, 8, 30, 18, 26, 51, 0)
        Me.dtDerLNNCD.Location = New System.Drawing.Point(152, 105)
        Me.dtDerLNNCD.Name = "dtDerLNNCD"
        Me.dtDerLNNCD.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtDerLNNCD.Properties.Appearance.Options.UseBackColor = True
        Me.dtDerLNNCD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDerLNNCD.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDerLNNCD.Properties.Mask.EditMask = "dd-MMM-yyyy"
        Me.dtDerLNNCD.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.dtDerLNNCD.Properties.NullDate = New Date(3000, 1, 1, 0, 0, 0, 0)
        Me.dtDerLNNCD.Size = New System.Drawing.Size(150, 20)
        Me.dtDerLNNCD.TabIndex = 29
        ConditionValidationRule17.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule17.ErrorText = "This value is not valid"
        Me.dvpDerLN.SetValidationRule(Me.dtDerLNNCD, ConditionValidationRule17)
        '
        'lblLnkNCDDate
        '
        Me.lblLnkNCDDate.Location = New System.Drawing.Point(10, 108)
        Me.lblLnkNCDDate.Name = "lblLnkNCDDate"
        Me.lblLnkNCDDate.Size = New System.Drawing.Size(70, 13)
        Me.lblLnkNCDDate.TabIndex = 7
        Me.lblLnkNCDDate.Text = "lblLnkNCDDate"
        '
        'TPDCI
        '
        Me.TPDCI.Controls.Add(Me.GrpDCI)
        Me.TPDCI.Name = "TPDCI"
        Me.TPDCI.PageVisible = False
        Me.TPDCI.Size = New System.Drawing.Size(577, 247)
        Me.TPDCI.Text = "TPDCI"
        '
        'GrpDCI
        '
        Me.GrpDCI.Controls.Add(Me.cmbDerDCICurrPair)
        Me.GrpDCI.Controls.Add(Me.lblDerDCICurrPair)
        Me.GrpDCI.Controls.Add(Me.cmbDerDCIBasis)
        Me.GrpDCI.Controls.Add(Me.lblDerDCIBasis)
        Me.GrpDCI.Controls.Add(Me.lblDerDCICshCP)
        Me.GrpDCI.Controls.Add(Me.cmbDerDCICshCp)
        Me.GrpDCI.Controls.Add(Me.cmbDerDCIAltCurr)
        Me.GrpDCI.Controls.Add(Me.lblDerDCIAltCurr)
        Me.GrpDCI.Controls.Add(Me.cmbDerDCIBaseCurr)
        Me.GrpDCI.Controls.Add(Me.lblDerDCIBaseCurr)
        Me.GrpDCI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrpDCI.Location = New System.Drawing.Point(0, 0)
        Me.GrpDCI.Name = "GrpDCI"
        Me.GrpDCI.Size = New System.Drawing.Size(577, 247)
        Me.GrpDCI.TabIndex = 1
        Me.GrpDCI.Text = "GrpDCI"
        '
        'cmbDerDCICurrPair
        '
        Me.cmbDerDCICurrPair.Location = New System.Drawing.Point(166, 44)
        Me.cmbDerDCICurrPair.Name = "cmbDerDCICurrPair"
        Me.cmbDerDCICurrPair.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbDerDCICurrPair.Properties.Appearance.Options.UseBackColor = True
        Me.cmbDerDCICurrPair.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cmbDerDCICurrPair.Properties.DropDownRows = 8
        Me.cmbDerDCICurrPair.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbDerDCICurrPair.Properties.HotTrackItems = False
        Me.cmbDerDCICurrPair.Properties.NullText = ""
        Me.cmbDerDCICurrPair.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbDerDCICurrPair.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbDerDCICurrPair.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbDerDCICurrPair.Size = New System.Drawing.Size(146, 20)
        Me.cmbDerDCICurrPair.TabIndex = 30
        Me.cmbDerDCICurrPair.Tag = "CI"
        ConditionValidationRule18.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule18.ErrorText = "Please Enter Base Currency"
        Me.dvpDerDCI.SetValidationRule(Me.cmbDerDCICurrPair, ConditionValidationRule18)
        '
        'lblDerDCICurrPair
        '
        Me.lblDerDCICurrPair.Location = New System.Drawing.Point(36, 47)
        Me.lblDerDCICurrPair.Name = "lblDerDCICurrPair"
        Me.lblDerDCICurrPair.Size = New System.Drawing.Size(84, 13)
        Me.lblDerDCICurrPair.TabIndex = 50
        Me.lblDerDCICurrPair.Text = "lblDerDCICurrPair"
        '
        'cmbDerDCIBasis
        '
        Me.cmbDerDCIBasis.EditValue = ""
        Me.cmbDerDCIBasis.Location = New System.Drawing.Point(166, 148)
        Me.cmbDerDCIBasis.Name = "cmbDerDCIBasis"
        Me.cmbDerDCIBasis.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbDerDCIBasis.Properties.Appearance.Options.UseBackColor = True
        Me.cmbDerDCIBasis.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDerDCIBasis.Properties.Items.AddRange(New Object() {"365", "360"})
        Me.cmbDerDCIBasis.Properties.NullText = "0"
        Me.cmbDerDCIBasis.Size = New System.Drawing.Size(146, 20)
        Me.cmbDerDCIBasis.TabIndex = 34
        Me.cmbDerDCIBasis.Tag = "CI"
        ConditionValidationRule19.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule19.ErrorText = "Please Select Basis"
        Me.dvpDerDCI.SetValidationRule(Me.cmbDerDCIBasis, ConditionValidationRule19)
        ConditionValidationRule20.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule20.ErrorText = "This value is not valid"
        Me.dvpDerFA.SetValidationRule(Me.cmbDerDCIBasis, ConditionValidationRule20)
        '
        'lblDerDCIBasis
        '
        Me.lblDerDCIBasis.Location = New System.Drawing.Point(36, 151)
        Me.lblDerDCIBasis.Name = "lblDerDCIBasis"
        Me.lblDerDCIBasis.Size = New System.Drawing.Size(69, 13)
        Me.lblDerDCIBasis.TabIndex = 48
        Me.lblDerDCIBasis.Text = "lblDerDCIBasis"
        '
        'lblDerDCICshCP
        '
        Me.lblDerDCICshCP.Location = New System.Drawing.Point(36, 125)
        Me.lblDerDCICshCP.Name = "lblDerDCICshCP"
        Me.lblDerDCICshCP.Size = New System.Drawing.Size(76, 13)
        Me.lblDerDCICshCP.TabIndex = 46
        Me.lblDerDCICshCP.Text = "lblDerDCICshCP"
        '
        'cmbDerDCICshCp
        '
        Me.cmbDerDCICshCp.Location = New System.Drawing.Point(166, 122)
        Me.cmbDerDCICshCp.Name = "cmbDerDCICshCp"
        Me.cmbDerDCICshCp.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbDerDCICshCp.Properties.Appearance.Options.UseBackColor = True
        Me.cmbDerDCICshCp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cmbDerDCICshCp.Properties.DropDownRows = 8
        Me.cmbDerDCICshCp.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbDerDCICshCp.Properties.HotTrackItems = False
        Me.cmbDerDCICshCp.Properties.NullText = ""
        Me.cmbDerDCICshCp.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbDerDCICshCp.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbDerDCICshCp.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbDerDCICshCp.Size = New System.Drawing.Size(146, 20)
        Me.cmbDerDCICshCp.TabIndex = 33
        Me.cmbDerDCICshCp.Tag = "CI"
        ConditionValidationRule21.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule21.ErrorText = "Please Enter Cash Counter Party"
        Me.dvpDerDCI.SetValidationRule(Me.cmbDerDCICshCp, ConditionValidationRule21)
        '
        'cmbDerDCIAltCurr
        '
        Me.cmbDerDCIAltCurr.Location = New System.Drawing.Point(166, 96)
        Me.cmbDerDCIAltCurr.Name = "cmbDerDCIAltCurr"
        Me.cmbDerDCIAltCurr.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbDerDCIAltCurr.Properties.Appearance.Options.UseBackColor = True
        Me.cmbDerDCIAltCurr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cmbDerDCIAltCurr.Properties.DropDownRows = 8
        Me.cmbDerDCIAltCurr.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbDerDCIAltCurr.Properties.HotTrackItems = False
        Me.cmbDerDCIAltCurr.Properties.NullText = ""
        Me.cmbDerDCIAltCurr.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbDerDCIAltCurr.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbDerDCIAltCurr.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbDerDCIAltCurr.Size = New System.Drawing.Size(146, 20)
        Me.cmbDerDCIAltCurr.TabIndex = 32
        Me.cmbDerDCIAltCurr.Tag = "CI"
        ConditionValidationRule22.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule22.ErrorText = "Please Enter Alternate Currency"
        Me.dvpDerDCI.SetValidationRule(Me.cmbDerDCIAltCurr, ConditionValidationRule22)
        '
        'lblDerDCIAltCurr
        '
        Me.lblDerDCIAltCurr.Location = New System.Drawing.Point(36, 99)
        Me.lblDerDCIAltCurr.Name = "lblDerDCIAltCurr"
        Me.lblDerDCIAltCurr.Size = New System.Drawing.Size(79, 13)
        Me.lblDerDCIAltCurr.TabIndex = 43
        Me.lblDerDCIAltCurr.Text = "lblDerDCIAltCurr"
        '
        'cmbDerDCIBaseCurr
        '
        Me.cmbDerDCIBaseCurr.Location = New System.Drawing.Point(166, 70)
        Me.cmbDerDCIBaseCurr.Name = "cmbDerDCIBaseCurr"
        Me.cmbDerDCIBaseCurr.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbDerDCIBaseCurr.Properties.Appearance.Options.UseBackColor = True
        Me.cmbDerDCIBaseCurr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
    End Sub

End Class
