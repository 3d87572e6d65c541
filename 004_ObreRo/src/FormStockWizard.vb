#Region " Imports "

Imports FendarenCommonLib
Imports FendarenFormStockObjects.A_StockLookupData
Imports FendarenFormStockObjects.B_StockModification
Imports FendarenFormStockObjects.D_StockContent
Imports FendarenFormStockObjects.G_StockInventoryData
Imports FendarenFormStockObjects.J_StockMovement
Imports NordeTor

#End Region '################## End Region Imports ################

Partial Public Class FormStockWizard
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Enum "


#End Region ' ####### End Region Enum ########

#Region " Designer "

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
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
        Me.pcLNCurrAll.Controls.Add(Me.lblLNIDSource)
        Me.pcLNCurrAll.Controls.Add(Me.lblLNAccType)
        Me.pcLNCurrAll.Controls.Add(Me.cmbLNIssuerCode)
        Me.pcLNCurrAll.Controls.Add(Me.cmbLNCPCode)
        Me.pcLNCurrAll.Controls.Add(Me.lblLNIssuerCode)
        Me.pcLNCurrAll.Controls.Add(Me.cmbLNAssetClass)
        Me.pcLNCurrAll.Controls.Add(Me.cmbLNDeclare)
        Me.pcLNCurrAll.Controls.Add(Me.cmbLNAccType)
        Me.pcLNCurrAll.Controls.Add(Me.lblLNDeclare)
        Me.pcLNCurrAll.Controls.Add(Me.lblLNCountryID)
        Me.pcLNCurrAll.Controls.Add(Me.txtLNISINCode)
        Me.pcLNCurrAll.Controls.Add(Me.lblLNStockCurrency)
        Me.pcLNCurrAll.Controls.Add(Me.lblLNISINCode)
        Me.pcLNCurrAll.Controls.Add(Me.lblLNExchange)
        Me.pcLNCurrAll.Controls.Add(Me.lblLNRebatableRate)
        Me.pcLNCurrAll.Controls.Add(Me.cmbLNCountryID)
        Me.pcLNCurrAll.Controls.Add(Me.calcLNRebatableRate)
        Me.pcLNCurrAll.Controls.Add(Me.cmbLNStockCurrency)
        Me.pcLNCurrAll.Controls.Add(Me.cmbLNRebatableFlag)
        Me.pcLNCurrAll.Controls.Add(Me.cmbLNExchange)
        Me.pcLNCurrAll.Controls.Add(Me.lblLNRebatableFlag)
        Me.pcLNCurrAll.Controls.Add(Me.lblLNStockCycle)
        Me.pcLNCurrAll.Controls.Add(Me.cmbLNIslamicFlag)
        Me.pcLNCurrAll.Controls.Add(Me.lblLNListed)
        Me.pcLNCurrAll.Controls.Add(Me.lblLNIslamicFlag)
        Me.pcLNCurrAll.Controls.Add(Me.cmbLNListed)
        Me.pcLNCurrAll.Location = New System.Drawing.Point(48, 175)
        Me.pcLNCurrAll.Name = "pcLNCurrAll"
        Me.pcLNCurrAll.Size = New System.Drawing.Size(676, 243)
        Me.pcLNCurrAll.TabIndex = 59
        '
        'cmbLNValMethod
        '
        Me.cmbLNValMethod.Location = New System.Drawing.Point(489, 207)
        Me.cmbLNValMethod.Name = "cmbLNValMethod"
        Me.cmbLNValMethod.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbLNValMethod.Properties.Appearance.Options.UseBackColor = True
        Me.cmbLNValMethod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.cmbLNValMethod.Properties.DropDownRows = 8
        Me.cmbLNValMethod.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbLNValMethod.Properties.HotTrackItems = False
        Me.cmbLNValMethod.Properties.NullText = ""
        Me.cmbLNValMethod.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbLNValMethod.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbLNValMethod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbLNValMethod.Size = New System.Drawing.Size(150, 20)
        Me.cmbLNValMethod.TabIndex = 23
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpLinkedNote.SetValidationRule(Me.cmbLNValMethod, ConditionValidationRule1)
        '
        'lblLNComplianceAssetClass
        '
        Me.lblLNComplianceAssetClass.Location = New System.Drawing.Point(13, 84)
        Me.lblLNComplianceAssetClass.Name = "lblLNComplianceAssetClass"
        Me.lblLNComplianceAssetClass.Size = New System.Drawing.Size(128, 13)
        Me.lblLNComplianceAssetClass.TabIndex = 56
        Me.lblLNComplianceAssetClass.Text = "lblLNComplianceAssetClass"
        '
        'lblLNValMethod
        '
        Me.lblLNValMethod.Location = New System.Drawing.Point(363, 210)
        Me.lblLNValMethod.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblLNValMethod.Name = "lblLNValMethod"
        Me.lblLNValMethod.Size = New System.Drawing.Size(72, 13)
        Me.lblLNValMethod.TabIndex = 236590
        Me.lblLNValMethod.Text = "lblLNValMethod"
        '
        'cmbLNComplianceAssetClass
        '
        Me.cmbLNComplianceAssetClass.Location = New System.Drawing.Point(138, 81)
        Me.cmbLNComplianceAssetClass.Name = "cmbLNComplianceAssetClass"
        Me.cmbLNComplianceAssetClass.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbLNComplianceAssetClass.Properties.Appearance.Options.UseBackColor = True
        Me.cmbLNComplianceAssetClass.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.cmbLNComplianceAssetClass.Properties.DropDownRows = 8
        Me.cmbLNComplianceAssetClass.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbLNComplianceAssetClass.Properties.HotTrackItems = False
        Me.cmbLNComplianceAssetClass.Properties.NullText = ""
        Me.cmbLNComplianceAssetClass.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbLNComplianceAssetClass.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbLNComplianceAssetClass.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbLNComplianceAssetClass.Size = New System.Drawing.Size(150, 20)
        Me.cmbLNComplianceAssetClass.TabIndex = 9
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpLinkedNote.SetValidationRule(Me.cmbLNComplianceAssetClass, ConditionValidationRule2)
        '
        'cmbLNStockCycle
        '
        Me.cmbLNStockCycle.Location = New System.Drawing.Point(138, 208)
        Me.cmbLNStockCycle.Name = "cmbLNStockCycle"
        Me.cmbLNStockCycle.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbLNStockCycle.Properties.Appearance.Options.UseBackColor = True
        Me.cmbLNStockCycle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbLNStockCycle.Properties.DropDownRows = 8
        Me.cmbLNStockCycle.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbLNStockCycle.Properties.HotTrackItems = False
        Me.cmbLNStockCycle.Properties.NullText = ""
        Me.cmbLNStockCycle.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbLNStockCycle.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbLNStockCycle.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbLNStockCycle.Size = New System.Drawing.Size(150, 20)
        Me.cmbLNStockCycle.TabIndex = 14
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpLinkedNote.SetValidationRule(Me.cmbLNStockCycle, ConditionValidationRule3)
        '
        'lblLNSettleCurr
        '
        Me.lblLNSettleCurr.Location = New System.Drawing.Point(13, 7)
        Me.lblLNSettleCurr.Name = "lblLNSettleCurr"
        Me.lblLNSettleCurr.Size = New System.Drawing.Size(71, 13)
        Me.lblLNSettleCurr.TabIndex = 19
        Me.lblLNSettleCurr.Text = "lblLNSettleCurr"
        '
        'cmbLNSettleCurr
        '
        Me.cmbLNSettleCurr.Location = New System.Drawing.Point(138, 4)
        Me.cmbLNSettleCurr.Name = "cmbLNSettleCurr"
        Me.cmbLNSettleCurr.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbLNSettleCurr.Properties.Appearance.Options.UseBackColor = True
        Me.cmbLNSettleCurr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.cmbLNSettleCurr.Properties.DropDownRows = 8
        Me.cmbLNSettleCurr.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbLNSettleCurr.Properties.HotTrackItems = False
        Me.cmbLNSettleCurr.Properties.NullText = ""
        Me.cmbLNSettleCurr.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbLNSettleCurr.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbLNSettleCurr.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbLNSettleCurr.Size = New System.Drawing.Size(150, 20)
        Me.cmbLNSettleCurr.TabIndex = 6
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpLinkedNote.SetValidationRule(Me.cmbLNSettleCurr, ConditionValidationRule4)
        '
        'lblLNCPCode
        '
        Me.lblLNCPCode.Location = New System.Drawing.Point(13, 32)
        Me.lblLNCPCode.Name = "lblLNCPCode"
        Me.lblLNCPCode.Size = New System.Drawing.Size(60, 13)
        Me.lblLNCPCode.TabIndex = 22
        Me.lblLNCPCode.Text = "lblLNCPCode"
        '
        'cmbLNIDSource
        '
        Me.cmbLNIDSource.Location = New System.Drawing.Point(489, 179)
        Me.cmbLNIDSource.Name = "cmbLNIDSource"
        Me.cmbLNIDSource.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbLNIDSource.Properties.Appearance.Options.UseBackColor = True
        Me.cmbLNIDSource.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbLNIDSource.Properties.DropDownRows = 8
        Me.cmbLNIDSource.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbLNIDSource.Properties.HotTrackItems = False
        Me.cmbLNIDSource.Properties.NullText = ""
        Me.cmbLNIDSource.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbLNIDSource.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbLNIDSource.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbLNIDSource.Size = New System.Drawing.Size(150, 20)
        Me.cmbLNIDSource.TabIndex = 22
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.dvpLinkedNote.SetValidationRule(Me.cmbLNIDSource, ConditionValidationRule5)
        '
        'lblLNAssetClass
        '
        Me.lblLNAssetClass.Location = New System.Drawing.Point(13, 58)
        Me.lblLNAssetClass.Name = "lblLNAssetClass"
        Me.lblLNAssetClass.Size = New System.Drawing.Size(74, 13)
        Me.lblLNAssetClass.TabIndex = 23
        Me.lblLNAssetClass.Text = "lblLNAssetClass"
        '
        'lblLNIDSource
        '
        Me.lblLNIDSource.Location = New System.Drawing.Point(364, 182)
        Me.lblLNIDSource.Name = "lblLNIDSource"
        Me.lblLNIDSource.Size = New System.Drawing.Size(66, 13)
        Me.lblLNIDSource.TabIndex = 54
        Me.lblLNIDSource.Text = "lblLNIDSource"
        '
        'lblLNAccType
        '
        Me.lblLNAccType.Location = New System.Drawing.Point(13, 110)
        Me.lblLNAccType.Name = "lblLNAccType"
        Me.lblLNAccType.Size = New System.Drawing.Size(63, 13)
        Me.lblLNAccType.TabIndex = 24
        Me.lblLNAccType.Text = "lblLNAccType"
        '
        'cmbLNIssuerCode
        '
        Me.cmbLNIssuerCode.Location = New System.Drawing.Point(489, 154)
        Me.cmbLNIssuerCode.Name = "cmbLNIssuerCode"
        Me.cmbLNIssuerCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbLNIssuerCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbLNIssuerCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.cmbLNIssuerCode.Properties.DropDownRows = 8
        Me.cmbLNIssuerCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbLNIssuerCode.Properties.HotTrackItems = False
        Me.cmbLNIssuerCode.Properties.NullText = ""
        Me.cmbLNIssuerCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbLNIssuerCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbLNIssuerCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbLNIssuerCode.Size = New System.Drawing.Size(150, 20)
        Me.cmbLNIssuerCode.TabIndex = 21
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.dvpLinkedNote.SetValidationRule(Me.cmbLNIssuerCode, ConditionValidationRule6)
        '
        'cmbLNCPCode
        '
        Me.cmbLNCPCode.Location = New System.Drawing.Point(138, 29)
        Me.cmbLNCPCode.Name = "cmbLNCPCode"
        Me.cmbLNCPCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbLNCPCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbLNCPCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.cmbLNCPCode.Properties.DropDownRows = 8
        Me.cmbLNCPCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbLNCPCode.Properties.HotTrackItems = False
        Me.cmbLNCPCode.Properties.NullText = ""
        Me.cmbLNCPCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbLNCPCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbLNCPCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbLNCPCode.Size = New System.Drawing.Size(150, 20)
        Me.cmbLNCPCode.TabIndex = 7
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.dvpLinkedNote.SetValidationRule(Me.cmbLNCPCode, ConditionValidationRule7)
        '
        'lblLNIssuerCode
        '
        Me.lblLNIssuerCode.Location = New System.Drawing.Point(364, 157)
        Me.lblLNIssuerCode.Name = "lblLNIssuerCode"
        Me.lblLNIssuerCode.Size = New System.Drawing.Size(77, 13)
        Me.lblLNIssuerCode.TabIndex = 52
        Me.lblLNIssuerCode.Text = "lblLNIssuerCode"
        '
        'cmbLNAssetClass
        '
        Me.cmbLNAssetClass.Location = New System.Drawing.Point(138, 55)
        Me.cmbLNAssetClass.Name = "cmbLNAssetClass"
        Me.cmbLNAssetClass.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbLNAssetClass.Properties.Appearance.Options.UseBackColor = True
        Me.cmbLNAssetClass.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.cmbLNAssetClass.Properties.DropDownRows = 8
        Me.cmbLNAssetClass.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbLNAssetClass.Properties.HotTrackItems = False
        Me.cmbLNAssetClass.Properties.NullText = ""
        Me.cmbLNAssetClass.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbLNAssetClass.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbLNAssetClass.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbLNAssetClass.Size = New System.Drawing.Size(150, 20)
        Me.cmbLNAssetClass.TabIndex = 8
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.dvpLinkedNote.SetValidationRule(Me.cmbLNAssetClass, ConditionValidationRule8)
        '
        'cmbLNDeclare
        '
        Me.cmbLNDeclare.Location = New System.Drawing.Point(489, 129)
        Me.cmbLNDeclare.Name = "cmbLNDeclare"
        Me.cmbLNDeclare.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbLNDeclare.Properties.Appearance.Options.UseBackColor = True
        Me.cmbLNDeclare.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLNDeclare.Size = New System.Drawing.Size(150, 20)
        Me.cmbLNDeclare.TabIndex = 20
        '
        'cmbLNAccType
        '
        Me.cmbLNAccType.Location = New System.Drawing.Point(138, 107)
        Me.cmbLNAccType.Name = "cmbLNAccType"
        Me.cmbLNAccType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbLNAccType.Properties.Appearance.Options.UseBackColor = True
        Me.cmbLNAccType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbLNAccType.Properties.DropDownRows = 8
        Me.cmbLNAccType.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbLNAccType.Properties.HotTrackItems = False
        Me.cmbLNAccType.Properties.NullText = ""
        Me.cmbLNAccType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbLNAccType.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbLNAccType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbLNAccType.Size = New System.Drawing.Size(150, 20)
        Me.cmbLNAccType.TabIndex = 10
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.dvpLinkedNote.SetValidationRule(Me.cmbLNAccType, ConditionValidationRule9)
        '
        'lblLNDeclare
        '
        Me.lblLNDeclare.Location = New System.Drawing.Point(364, 132)
        Me.lblLNDeclare.Name = "lblLNDeclare"
        Me.lblLNDeclare.Size = New System.Drawing.Size(58, 13)
        Me.lblLNDeclare.TabIndex = 50
        Me.lblLNDeclare.Text = "lblLNDeclare"
        '
        'lblLNCountryID
        '
        Me.lblLNCountryID.Location = New System.Drawing.Point(13, 135)
        Me.lblLNCountryID.Name = "lblLNCountryID"
        Me.lblLNCountryID.Size = New System.Drawing.Size(72, 13)
        Me.lblLNCountryID.TabIndex = 28
        Me.lblLNCountryID.Text = "lblLNCountryID"
        '
        'txtLNISINCode
        '
        Me.txtLNISINCode.Location = New System.Drawing.Point(489, 104)
        Me.txtLNISINCode.Name = "txtLNISINCode"
        Me.txtLNISINCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtLNISINCode.Properties.Appearance.Options.UseBackColor = True
        Me.txtLNISINCode.Size = New System.Drawing.Size(148, 20)
        Me.txtLNISINCode.TabIndex = 19
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule10.ErrorText = "This value is not valid"
        Me.dvpLinkedNote.SetValidationRule(Me.txtLNISINCode, ConditionValidationRule10)
        '
        'lblLNStockCurrency
        '
        Me.lblLNStockCurrency.Location = New System.Drawing.Point(13, 160)
        Me.lblLNStockCurrency.Name = "lblLNStockCurrency"
        Me.lblLNStockCurrency.Size = New System.Drawing.Size(92, 13)
        Me.lblLNStockCurrency.TabIndex = 29
        Me.lblLNStockCurrency.Text = "lblLNStockCurrency"
        '
        'lblLNISINCode
        '
        Me.lblLNISINCode.Location = New System.Drawing.Point(364, 107)
        Me.lblLNISINCode.Name = "lblLNISINCode"
        Me.lblLNISINCode.Size = New System.Drawing.Size(68, 13)
        Me.lblLNISINCode.TabIndex = 48
        Me.lblLNISINCode.Text = "lblLNISINCode"
        '
        'lblLNExchange
        '
        Me.lblLNExchange.Location = New System.Drawing.Point(13, 185)
        Me.lblLNExchange.Name = "lblLNExchange"
        Me.lblLNExchange.Size = New System.Drawing.Size(69, 13)
        Me.lblLNExchange.TabIndex = 30
        Me.lblLNExchange.Text = "lblLNExchange"
        '
        'lblLNRebatableRate
        '
        Me.lblLNRebatableRate.Location = New System.Drawing.Point(364, 82)
        Me.lblLNRebatableRate.Name = "lblLNRebatableRate"
        Me.lblLNRebatableRate.Size = New System.Drawing.Size(94, 13)
        Me.lblLNRebatableRate.TabIndex = 47
        Me.lblLNRebatableRate.Text = "lblLNRebatableRate"
        '
        'cmbLNCountryID
        '
        Me.cmbLNCountryID.Location = New System.Drawing.Point(138, 132)
        Me.cmbLNCountryID.Name = "cmbLNCountryID"
        Me.cmbLNCountryID.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbLNCountryID.Properties.Appearance.Options.UseBackColor = True
        Me.cmbLNCountryID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.cmbLNCountryID.Properties.DropDownRows = 8
        Me.cmbLNCountryID.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbLNCountryID.Properties.HotTrackItems = False
        Me.cmbLNCountryID.Properties.NullText = ""
        Me.cmbLNCountryID.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbLNCountryID.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbLNCountryID.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbLNCountryID.Size = New System.Drawing.Size(150, 20)
        Me.cmbLNCountryID.TabIndex = 11
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule11.ErrorText = "This value is not valid"
        Me.dvpLinkedNote.SetValidationRule(Me.cmbLNCountryID, ConditionValidationRule11)
        '
        'calcLNRebatableRate
        '
        Me.calcLNRebatableRate.Location = New System.Drawing.Point(489, 79)
        Me.calcLNRebatableRate.Name = "calcLNRebatableRate"
        Me.calcLNRebatableRate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcLNRebatableRate.Properties.Appearance.Options.UseBackColor = True
        Me.calcLNRebatableRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcLNRebatableRate.Size = New System.Drawing.Size(171, 20)
        Me.calcLNRebatableRate.TabIndex = 18
        '
        'cmbLNStockCurrency
        '
        Me.cmbLNStockCurrency.Location = New System.Drawing.Point(138, 157)
        Me.cmbLNStockCurrency.Name = "cmbLNStockCurrency"
        Me.cmbLNStockCurrency.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbLNStockCurrency.Properties.Appearance.Options.UseBackColor = True
        Me.cmbLNStockCurrency.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.cmbLNStockCurrency.Properties.DropDownRows = 8
        Me.cmbLNStockCurrency.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbLNStockCurrency.Properties.HotTrackItems = False
        Me.cmbLNStockCurrency.Properties.NullText = ""
        Me.cmbLNStockCurrency.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbLNStockCurrency.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbLNStockCurrency.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbLNStockCurrency.Size = New System.Drawing.Size(150, 20)
        Me.cmbLNStockCurrency.TabIndex = 12
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "This value is not valid"
        Me.dvpLinkedNote.SetValidationRule(Me.cmbLNStockCurrency, ConditionValidationRule12)
        '
        'cmbLNRebatableFlag
        '
        Me.cmbLNRebatableFlag.Location = New System.Drawing.Point(489, 54)
        Me.cmbLNRebatableFlag.Name = "cmbLNRebatableFlag"
        Me.cmbLNRebatableFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbLNRebatableFlag.Properties.Appearance.Options.UseBackColor = True
        Me.cmbLNRebatableFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLNRebatableFlag.Size = New System.Drawing.Size(150, 20)
        Me.cmbLNRebatableFlag.TabIndex = 17
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule13.ErrorText = "This value is not valid"
        Me.dvpLinkedNote.SetValidationRule(Me.cmbLNRebatableFlag, ConditionValidationRule13)
        '
        'cmbLNExchange
        '
        Me.cmbLNExchange.Location = New System.Drawing.Point(138, 182)
        Me.cmbLNExchange.Name = "cmbLNExchange"
        Me.cmbLNExchange.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbLNExchange.Properties.Appearance.Options.UseBackColor = True
        Me.cmbLNExchange.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.cmbLNExchange.Properties.DropDownRows = 8
        Me.cmbLNExchange.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbLNExchange.Properties.HotTrackItems = False
        Me.cmbLNExchange.Properties.NullText = ""
        Me.cmbLNExchange.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbLNExchange.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbLNExchange.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbLNExchange.Size = New System.Drawing.Size(150, 20)
        Me.cmbLNExchange.TabIndex = 13
        ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule14.ErrorText = "This value is not valid"
        Me.dvpLinkedNote.SetValidationRule(Me.cmbLNExchange, ConditionValidationRule14)
        '
        'lblLNRebatableFlag
        '
        Me.lblLNRebatableFlag.Location = New System.Drawing.Point(364, 57)
        Me.lblLNRebatableFlag.Name = "lblLNRebatableFlag"
        Me.lblLNRebatableFlag.Size = New System.Drawing.Size(91, 13)
        Me.lblLNRebatableFlag.TabIndex = 44
        Me.lblLNRebatableFlag.Text = "lblLNRebatableFlag"
        '
        'lblLNStockCycle
        '
        Me.lblLNStockCycle.Location = New System.Drawing.Point(13, 210)
        Me.lblLNStockCycle.Name = "lblLNStockCycle"
        Me.lblLNStockCycle.Size = New System.Drawing.Size(74, 13)
        Me.lblLNStockCycle.TabIndex = 36
        Me.lblLNStockCycle.Text = "lblLNStockCycle"
        '
        'cmbLNIslamicFlag
        '
        Me.cmbLNIslamicFlag.Location = New System.Drawing.Point(489, 29)
        Me.cmbLNIslamicFlag.Name = "cmbLNIslamicFlag"
        Me.cmbLNIslamicFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbLNIslamicFlag.Properties.Appearance.Options.UseBackColor = True
        Me.cmbLNIslamicFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLNIslamicFlag.Size = New System.Drawing.Size(150, 20)
        Me.cmbLNIslamicFlag.TabIndex = 16
        ConditionValidationRule15.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule15.ErrorText = "This value is not valid"
        Me.dvpLinkedNote.SetValidationRule(Me.cmbLNIslamicFlag, ConditionValidationRule15)
        '
        'lblLNListed
        '
        Me.lblLNListed.Location = New System.Drawing.Point(364, 7)
        Me.lblLNListed.Name = "lblLNListed"
        Me.lblLNListed.Size = New System.Drawing.Size(50, 13)
        Me.lblLNListed.TabIndex = 38
        Me.lblLNListed.Text = "lblLNListed"
        '
        'lblLNIslamicFlag
        '
        Me.lblLNIslamicFlag.Location = New System.Drawing.Point(364, 32)
        Me.lblLNIslamicFlag.Name = "lblLNIslamicFlag"
        Me.lblLNIslamicFlag.Size = New System.Drawing.Size(74, 13)
        Me.lblLNIslamicFlag.TabIndex = 40
        Me.lblLNIslamicFlag.Text = "lblLNIslamicFlag"
        '
        'cmbLNListed
        '
        Me.cmbLNListed.Location = New System.Drawing.Point(489, 4)
        Me.cmbLNListed.Name = "cmbLNListed"
        Me.cmbLNListed.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbLNListed.Properties.Appearance.Options.UseBackColor = True
        Me.cmbLNListed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLNListed.Size = New System.Drawing.Size(150, 20)
        Me.cmbLNListed.TabIndex = 15
        ConditionValidationRule16.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule16.ErrorText = "This value is not valid"
        Me.dvpLinkedNote.SetValidationRule(Me.cmbLNListed, ConditionValidationRule16)
        '
        'pcLNCurrPair
        '
        Me.pcLNCurrPair.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pcLNCurrPair.Controls.Add(Me.cmbLNCurrPair)
        Me.pcLNCurrPair.Controls.Add(Me.lblLNCurrPair)
        Me.pcLNCurrPair.Controls.Add(Me.lblLNRoundCurr)
        Me.pcLNCurrPair.Controls.Add(Me.cmbLNRoundCurr)
        Me.pcLNCurrPair.Location = New System.Drawing.Point(48, 125)
        Me.pcLNCurrPair.Name = "pcLNCurrPair"
        Me.pcLNCurrPair.Size = New System.Drawing.Size(320, 50)
        Me.pcLNCurrPair.TabIndex = 3
        '
        'cmbLNCurrPair
        '
        Me.cmbLNCurrPair.Location = New System.Drawing.Point(138, 3)
        Me.cmbLNCurrPair.Name = "cmbLNCurrPair"
        Me.cmbLNCurrPair.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbLNCurrPair.Properties.Appearance.Options.UseBackColor = True
        Me.cmbLNCurrPair.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.cmbLNCurrPair.Properties.DropDownRows = 8
        Me.cmbLNCurrPair.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbLNCurrPair.Properties.HotTrackItems = False
        Me.cmbLNCurrPair.Properties.NullText = ""
        Me.cmbLNCurrPair.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbLNCurrPair.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbLNCurrPair.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbLNCurrPair.Size = New System.Drawing.Size(150, 20)
        Me.cmbLNCurrPair.TabIndex = 4
        '
        'lblLNCurrPair
        '
        Me.lblLNCurrPair.Location = New System.Drawing.Point(13, 6)
        Me.lblLNCurrPair.Name = "lblLNCurrPair"
        Me.lblLNCurrPair.Size = New System.Drawing.Size(61, 13)
        Me.lblLNCurrPair.TabIndex = 16
        Me.lblLNCurrPair.Text = "lblLNCurrPair"
        '
        'lblLNRoundCurr
        '
        Me.lblLNRoundCurr.Location = New System.Drawing.Point(13, 31)
        Me.lblLNRoundCurr.Name = "lblLNRoundCurr"
        Me.lblLNRoundCurr.Size = New System.Drawing.Size(74, 13)
        Me.lblLNRoundCurr.TabIndex = 18
        Me.lblLNRoundCurr.Text = "lblLNRoundCurr"
        '
        'cmbLNRoundCurr
        '
        Me.cmbLNRoundCurr.Location = New System.Drawing.Point(138, 28)
        Me.cmbLNRoundCurr.Name = "cmbLNRoundCurr"
        Me.cmbLNRoundCurr.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbLNRoundCurr.Properties.Appearance.Options.UseBackColor = True
        Me.cmbLNRoundCurr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.cmbLNRoundCurr.Properties.DropDownRows = 8
        Me.cmbLNRoundCurr.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbLNRoundCurr.Properties.HotTrackItems = False
        Me.cmbLNRoundCurr.Properties.NullText = ""
        Me.cmbLNRoundCurr.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbLNRoundCurr.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbLNRoundCurr.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbLNRoundCurr.Size = New System.Drawing.Size(150, 20)
        Me.cmbLNRoundCurr.TabIndex = 5
        '
        'lblLNStockDesc
        '
        Me.lblLNStockDesc.Location = New System.Drawing.Point(61, 105)
        Me.lblLNStockDesc.Name = "lblLNStockDesc"
        Me.lblLNStockDesc.Size = New System.Drawing.Size(71, 13)
        Me.lblLNStockDesc.TabIndex = 15
        Me.lblLNStockDesc.Text = "lblLNStockDesc"
        '
        'lblLNStockName
        '
        Me.lblLNStockName.Location = New System.Drawing.Point(61, 80)
        Me.lblLNStockName.Name = "lblLNStockName"
        Me.lblLNStockName.Size = New System.Drawing.Size(75, 13)
        Me.lblLNStockName.TabIndex = 14
        Me.lblLNStockName.Text = "lblLNStockName"
        '
        'txtLNStockDesc
        '
        Me.txtLNStockDesc.Location = New System.Drawing.Point(186, 102)
    End Sub

#End Region ' ########## End Region Designer ########

#Region " Class Members "

#End Region ' ######## End Region Class Members #####

End Class
