Partial Class FormStockWizard
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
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
        Dim ConditionValidationRule21 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule22 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule23 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.CmbBndStockCycle.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbBndStockCycle.Properties.Appearance.Options.UseBackColor = True
        Me.CmbBndStockCycle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbBndStockCycle.Properties.DropDownRows = 8
        Me.CmbBndStockCycle.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbBndStockCycle.Properties.HotTrackItems = False
        Me.CmbBndStockCycle.Properties.NullText = ""
        Me.CmbBndStockCycle.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoSearch
        Me.CmbBndStockCycle.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.DoubleClick
        Me.CmbBndStockCycle.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbBndStockCycle.Size = New System.Drawing.Size(125, 20)
        Me.CmbBndStockCycle.TabIndex = 12
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpBndP2.SetValidationRule(Me.CmbBndStockCycle, ConditionValidationRule1)
        '
        'DtpBNDIssueDt
        '
        Me.DtpBNDIssueDt.EditValue = Nothing
        Me.DtpBNDIssueDt.Location = New System.Drawing.Point(555, 298)
        Me.DtpBNDIssueDt.Name = "DtpBNDIssueDt"
        Me.DtpBNDIssueDt.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.DtpBNDIssueDt.Properties.Appearance.Options.UseBackColor = True
        Me.DtpBNDIssueDt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.DtpBNDIssueDt.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DtpBNDIssueDt.Size = New System.Drawing.Size(130, 20)
        Me.DtpBNDIssueDt.TabIndex = 22
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpBndP2.SetValidationRule(Me.DtpBNDIssueDt, ConditionValidationRule2)
        '
        'LblBNDIssueDt
        '
        Me.LblBNDIssueDt.Location = New System.Drawing.Point(423, 298)
        Me.LblBNDIssueDt.Name = "LblBNDIssueDt"
        Me.LblBNDIssueDt.Size = New System.Drawing.Size(70, 13)
        Me.LblBNDIssueDt.TabIndex = 69
        Me.LblBNDIssueDt.Text = "LblBNDIssueDt"
        '
        'CmbBndTrustee
        '
        Me.CmbBndTrustee.Location = New System.Drawing.Point(555, 270)
        Me.CmbBndTrustee.Name = "CmbBndTrustee"
        Me.CmbBndTrustee.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbBndTrustee.Properties.Appearance.Options.UseBackColor = True
        Me.CmbBndTrustee.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbBndTrustee.Properties.DropDownRows = 8
        Me.CmbBndTrustee.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbBndTrustee.Properties.HotTrackItems = False
        Me.CmbBndTrustee.Properties.NullText = ""
        Me.CmbBndTrustee.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoSearch
        Me.CmbBndTrustee.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.DoubleClick
        Me.CmbBndTrustee.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbBndTrustee.Size = New System.Drawing.Size(150, 20)
        Me.CmbBndTrustee.TabIndex = 21
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpBndP2.SetValidationRule(Me.CmbBndTrustee, ConditionValidationRule3)
        '
        'CmbBndCustodian
        '
        Me.CmbBndCustodian.Location = New System.Drawing.Point(555, 241)
        Me.CmbBndCustodian.Name = "CmbBndCustodian"
        Me.CmbBndCustodian.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbBndCustodian.Properties.Appearance.Options.UseBackColor = True
        Me.CmbBndCustodian.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbBndCustodian.Properties.DropDownRows = 8
        Me.CmbBndCustodian.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbBndCustodian.Properties.HotTrackItems = False
        Me.CmbBndCustodian.Properties.NullText = ""
        Me.CmbBndCustodian.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoSearch
        Me.CmbBndCustodian.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.DoubleClick
        Me.CmbBndCustodian.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbBndCustodian.Size = New System.Drawing.Size(150, 20)
        Me.CmbBndCustodian.TabIndex = 20
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpBndP2.SetValidationRule(Me.CmbBndCustodian, ConditionValidationRule4)
        '
        'CmbBndBondType
        '
        Me.CmbBndBondType.Location = New System.Drawing.Point(555, 213)
        Me.CmbBndBondType.Name = "CmbBndBondType"
        Me.CmbBndBondType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbBndBondType.Properties.Appearance.Options.UseBackColor = True
        Me.CmbBndBondType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbBndBondType.Properties.DropDownRows = 8
        Me.CmbBndBondType.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbBndBondType.Properties.HotTrackItems = False
        Me.CmbBndBondType.Properties.NullText = ""
        Me.CmbBndBondType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoSearch
        Me.CmbBndBondType.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.DoubleClick
        Me.CmbBndBondType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbBndBondType.Size = New System.Drawing.Size(150, 20)
        Me.CmbBndBondType.TabIndex = 19
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.dvpBndP2.SetValidationRule(Me.CmbBndBondType, ConditionValidationRule5)
        '
        'CmbBndSecuredFlag
        '
        Me.CmbBndSecuredFlag.Location = New System.Drawing.Point(555, 184)
        Me.CmbBndSecuredFlag.Name = "CmbBndSecuredFlag"
        Me.CmbBndSecuredFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbBndSecuredFlag.Properties.Appearance.Options.UseBackColor = True
        Me.CmbBndSecuredFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CmbBndSecuredFlag.Size = New System.Drawing.Size(125, 20)
        Me.CmbBndSecuredFlag.TabIndex = 18
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.dvpBndP2.SetValidationRule(Me.CmbBndSecuredFlag, ConditionValidationRule6)
        '
        'CmbBndForeignStock
        '
        Me.CmbBndForeignStock.Location = New System.Drawing.Point(555, 156)
        Me.CmbBndForeignStock.Name = "CmbBndForeignStock"
        Me.CmbBndForeignStock.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbBndForeignStock.Properties.Appearance.Options.UseBackColor = True
        Me.CmbBndForeignStock.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CmbBndForeignStock.Size = New System.Drawing.Size(125, 20)
        Me.CmbBndForeignStock.TabIndex = 17
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.dvpBndP2.SetValidationRule(Me.CmbBndForeignStock, ConditionValidationRule7)
        '
        'CmbBndSpecVal
        '
        Me.CmbBndSpecVal.Location = New System.Drawing.Point(555, 128)
        Me.CmbBndSpecVal.Name = "CmbBndSpecVal"
        Me.CmbBndSpecVal.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbBndSpecVal.Properties.Appearance.Options.UseBackColor = True
        Me.CmbBndSpecVal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CmbBndSpecVal.Size = New System.Drawing.Size(125, 20)
        Me.CmbBndSpecVal.TabIndex = 16
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.dvpBndP2.SetValidationRule(Me.CmbBndSpecVal, ConditionValidationRule8)
        '
        'CmbBndExcelBasis
        '
        Me.CmbBndExcelBasis.Location = New System.Drawing.Point(555, 99)
        Me.CmbBndExcelBasis.Name = "CmbBndExcelBasis"
        Me.CmbBndExcelBasis.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbBndExcelBasis.Properties.Appearance.Options.UseBackColor = True
        Me.CmbBndExcelBasis.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CmbBndExcelBasis.Size = New System.Drawing.Size(125, 20)
        Me.CmbBndExcelBasis.TabIndex = 15
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.dvpBndP2.SetValidationRule(Me.CmbBndExcelBasis, ConditionValidationRule9)
        '
        'CmbBndHolidayBasis
        '
        Me.CmbBndHolidayBasis.Location = New System.Drawing.Point(555, 71)
        Me.CmbBndHolidayBasis.Name = "CmbBndHolidayBasis"
        Me.CmbBndHolidayBasis.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbBndHolidayBasis.Properties.Appearance.Options.UseBackColor = True
        Me.CmbBndHolidayBasis.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CmbBndHolidayBasis.Properties.Items.AddRange(New Object() {"-1  -  NCD/LCD date - 1", "0  -  NCD/LCD date remains", "1  -  NCD/LCD date + 1"})
        Me.CmbBndHolidayBasis.Size = New System.Drawing.Size(150, 20)
        Me.CmbBndHolidayBasis.TabIndex = 14
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule10.ErrorText = "This value is not valid"
        Me.dvpBndP2.SetValidationRule(Me.CmbBndHolidayBasis, ConditionValidationRule10)
        '
        'dtBndCallableDate
        '
        Me.dtBndCallableDate.EditValue = Nothing
        Me.dtBndCallableDate.Location = New System.Drawing.Point(208, 184)
        Me.dtBndCallableDate.Name = "dtBndCallableDate"
        Me.dtBndCallableDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtBndCallableDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtBndCallableDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.dtBndCallableDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtBndCallableDate.Size = New System.Drawing.Size(125, 20)
        Me.dtBndCallableDate.TabIndex = 7
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule11.ErrorText = "This value is not valid"
        Me.dvpBndP2.SetValidationRule(Me.dtBndCallableDate, ConditionValidationRule11)
        '
        'dtBndMaturityDateNCD
        '
        Me.dtBndMaturityDateNCD.EditValue = Nothing
        Me.dtBndMaturityDateNCD.Location = New System.Drawing.Point(208, 298)
        Me.dtBndMaturityDateNCD.Name = "dtBndMaturityDateNCD"
        Me.dtBndMaturityDateNCD.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtBndMaturityDateNCD.Properties.Appearance.Options.UseBackColor = True
        Me.dtBndMaturityDateNCD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.dtBndMaturityDateNCD.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtBndMaturityDateNCD.Size = New System.Drawing.Size(146, 20)
        Me.dtBndMaturityDateNCD.TabIndex = 11
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "This value is not valid"
        Me.dvpBndP2.SetValidationRule(Me.dtBndMaturityDateNCD, ConditionValidationRule12)
        '
        'dtBndNCD
        '
        Me.dtBndNCD.EditValue = Nothing
        Me.dtBndNCD.Location = New System.Drawing.Point(208, 270)
        Me.dtBndNCD.Name = "dtBndNCD"
        Me.dtBndNCD.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtBndNCD.Properties.Appearance.Options.UseBackColor = True
        Me.dtBndNCD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.dtBndNCD.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtBndNCD.Size = New System.Drawing.Size(125, 20)
        Me.dtBndNCD.TabIndex = 10
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule13.ErrorText = "This value is not valid"
        Me.dvpBndP2.SetValidationRule(Me.dtBndNCD, ConditionValidationRule13)
        '
        'dtBndLCD
        '
        Me.dtBndLCD.EditValue = Nothing
        Me.dtBndLCD.Location = New System.Drawing.Point(208, 241)
        Me.dtBndLCD.Name = "dtBndLCD"
        Me.dtBndLCD.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtBndLCD.Properties.Appearance.Options.UseBackColor = True
        Me.dtBndLCD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.dtBndLCD.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtBndLCD.Size = New System.Drawing.Size(125, 20)
        Me.dtBndLCD.TabIndex = 9
        ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule14.ErrorText = "This value is not valid"
        Me.dvpBndP2.SetValidationRule(Me.dtBndLCD, ConditionValidationRule14)
        '
        'dtBndMaturityDate
        '
        Me.dtBndMaturityDate.EditValue = Nothing
        Me.dtBndMaturityDate.Location = New System.Drawing.Point(208, 156)
        Me.dtBndMaturityDate.Name = "dtBndMaturityDate"
        Me.dtBndMaturityDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtBndMaturityDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtBndMaturityDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.dtBndMaturityDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtBndMaturityDate.Size = New System.Drawing.Size(125, 20)
        Me.dtBndMaturityDate.TabIndex = 6
        ConditionValidationRule15.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule15.ErrorText = "This value is not valid"
        Me.dvpBndP2.SetValidationRule(Me.dtBndMaturityDate, ConditionValidationRule15)
        '
        'txtBndCustodianAdd
        '
        Me.txtBndCustodianAdd.Location = New System.Drawing.Point(208, 355)
        Me.txtBndCustodianAdd.Name = "txtBndCustodianAdd"
        Me.txtBndCustodianAdd.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtBndCustodianAdd.Properties.Appearance.Options.UseBackColor = True
        Me.txtBndCustodianAdd.Size = New System.Drawing.Size(497, 37)
        Me.txtBndCustodianAdd.TabIndex = 24
        '
        'lblBndCustAddress
        '
        Me.lblBndCustAddress.Location = New System.Drawing.Point(45, 355)
        Me.lblBndCustAddress.Name = "lblBndCustAddress"
        Me.lblBndCustAddress.Size = New System.Drawing.Size(89, 13)
        Me.lblBndCustAddress.TabIndex = 56
        Me.lblBndCustAddress.Text = "lblBndCustAddress"
        '
        'lblBndTrusteeArranger
        '
        Me.lblBndTrusteeArranger.Location = New System.Drawing.Point(423, 270)
        Me.lblBndTrusteeArranger.Name = "lblBndTrusteeArranger"
        Me.lblBndTrusteeArranger.Size = New System.Drawing.Size(108, 13)
        Me.lblBndTrusteeArranger.TabIndex = 55
        Me.lblBndTrusteeArranger.Text = "lblBndTrusteeArranger"
        '
        'lblBndCustodian
        '
        Me.lblBndCustodian.Location = New System.Drawing.Point(423, 241)
        Me.lblBndCustodian.Name = "lblBndCustodian"
        Me.lblBndCustodian.Size = New System.Drawing.Size(76, 13)
        Me.lblBndCustodian.TabIndex = 53
        Me.lblBndCustodian.Text = "lblBndCustodian"
        '
        'lblBndType
        '
        Me.lblBndType.Location = New System.Drawing.Point(423, 213)
        Me.lblBndType.Name = "lblBndType"
        Me.lblBndType.Size = New System.Drawing.Size(52, 13)
        Me.lblBndType.TabIndex = 51
        Me.lblBndType.Text = "lblBndType"
        '
        'lblBndSecuredFlag
        '
        Me.lblBndSecuredFlag.Location = New System.Drawing.Point(423, 184)
        Me.lblBndSecuredFlag.Name = "lblBndSecuredFlag"
        Me.lblBndSecuredFlag.Size = New System.Drawing.Size(87, 13)
        Me.lblBndSecuredFlag.TabIndex = 49
        Me.lblBndSecuredFlag.Text = "lblBndSecuredFlag"
        '
        'lblBndForeignStock
        '
        Me.lblBndForeignStock.Location = New System.Drawing.Point(423, 156)
        Me.lblBndForeignStock.Name = "lblBndForeignStock"
        Me.lblBndForeignStock.Size = New System.Drawing.Size(90, 13)
        Me.lblBndForeignStock.TabIndex = 45
        Me.lblBndForeignStock.Text = "lblBndForeignStock"
        '
        'lblBndCallableDate
        '
        Me.lblBndCallableDate.Location = New System.Drawing.Point(45, 184)
        Me.lblBndCallableDate.Name = "lblBndCallableDate"
        Me.lblBndCallableDate.Size = New System.Drawing.Size(88, 13)
        Me.lblBndCallableDate.TabIndex = 43
        Me.lblBndCallableDate.Text = "lblBndCallableDate"
        '
        'lblBndNCD
        '
        Me.lblBndNCD.Location = New System.Drawing.Point(45, 270)
        Me.lblBndNCD.Name = "lblBndNCD"
        Me.lblBndNCD.Size = New System.Drawing.Size(49, 13)
        Me.lblBndNCD.TabIndex = 39
        Me.lblBndNCD.Text = "lblBndNCD"
        '
        'lblBndNCDAdjustment
        '
        Me.lblBndNCDAdjustment.Location = New System.Drawing.Point(45, 128)
        Me.lblBndNCDAdjustment.Name = "lblBndNCDAdjustment"
        Me.lblBndNCDAdjustment.Size = New System.Drawing.Size(104, 13)
        Me.lblBndNCDAdjustment.TabIndex = 37
        Me.lblBndNCDAdjustment.Text = "lblBndNCDAdjustment"
        '
        'txtBndNCDAdjustment
        '
        Me.txtBndNCDAdjustment.Location = New System.Drawing.Point(208, 128)
        Me.txtBndNCDAdjustment.Name = "txtBndNCDAdjustment"
        Me.txtBndNCDAdjustment.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtBndNCDAdjustment.Properties.Appearance.Options.UseBackColor = True
        Me.txtBndNCDAdjustment.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.txtBndNCDAdjustment.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtBndNCDAdjustment.Size = New System.Drawing.Size(150, 20)
        Me.txtBndNCDAdjustment.TabIndex = 5
        ConditionValidationRule16.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule16.ErrorText = "This value is not valid"
        Me.dvpBndP2.SetValidationRule(Me.txtBndNCDAdjustment, ConditionValidationRule16)
        '
        'lblBndCreditScore
        '
        Me.lblBndCreditScore.Location = New System.Drawing.Point(423, 42)
        Me.lblBndCreditScore.Name = "lblBndCreditScore"
        Me.lblBndCreditScore.Size = New System.Drawing.Size(84, 13)
        Me.lblBndCreditScore.TabIndex = 35
        Me.lblBndCreditScore.Text = "lblBndCreditScore"
        '
        'txtBndCreditScore
        '
        Me.txtBndCreditScore.EditValue = ""
        Me.txtBndCreditScore.Location = New System.Drawing.Point(555, 42)
        Me.txtBndCreditScore.Name = "txtBndCreditScore"
        Me.txtBndCreditScore.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtBndCreditScore.Properties.Appearance.Options.UseBackColor = True
        Me.txtBndCreditScore.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtBndCreditScore.Size = New System.Drawing.Size(150, 20)
        Me.txtBndCreditScore.TabIndex = 13
        ConditionValidationRule17.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule17.ErrorText = "This value is not valid"
        Me.dvpBndP2.SetValidationRule(Me.txtBndCreditScore, ConditionValidationRule17)
        '
        'lblBndHolidayBasis
        '
        Me.lblBndHolidayBasis.Location = New System.Drawing.Point(423, 71)
        Me.lblBndHolidayBasis.Name = "lblBndHolidayBasis"
        Me.lblBndHolidayBasis.Size = New System.Drawing.Size(87, 13)
        Me.lblBndHolidayBasis.TabIndex = 33
        Me.lblBndHolidayBasis.Text = "lblBndHolidayBasis"
        '
        'lblBndStockCycle
        '
        Me.lblBndStockCycle.Location = New System.Drawing.Point(45, 327)
        Me.lblBndStockCycle.Name = "lblBndStockCycle"
        Me.lblBndStockCycle.Size = New System.Drawing.Size(80, 13)
        Me.lblBndStockCycle.TabIndex = 30
        Me.lblBndStockCycle.Text = "lblBndStockCycle"
        '
        'lblBndSpecialVal
        '
        Me.lblBndSpecialVal.Location = New System.Drawing.Point(423, 128)
        Me.lblBndSpecialVal.Name = "lblBndSpecialVal"
        Me.lblBndSpecialVal.Size = New System.Drawing.Size(75, 13)
        Me.lblBndSpecialVal.TabIndex = 23
        Me.lblBndSpecialVal.Text = "lblBndSpecialVal"
        '
        'lblBndMatDateNCD
        '
        Me.lblBndMatDateNCD.Location = New System.Drawing.Point(45, 298)
        Me.lblBndMatDateNCD.Name = "lblBndMatDateNCD"
        Me.lblBndMatDateNCD.Size = New System.Drawing.Size(90, 13)
        Me.lblBndMatDateNCD.TabIndex = 21
        Me.lblBndMatDateNCD.Text = "lblBndMatDateNCD"
        '
        'lblBndLCD
        '
        Me.lblBndLCD.Location = New System.Drawing.Point(45, 241)
        Me.lblBndLCD.Name = "lblBndLCD"
        Me.lblBndLCD.Size = New System.Drawing.Size(47, 13)
        Me.lblBndLCD.TabIndex = 67
        Me.lblBndLCD.Text = "lblBndLCD"
        '
        'lblBndLCDAdjustment
        '
        Me.lblBndLCDAdjustment.Location = New System.Drawing.Point(45, 99)
        Me.lblBndLCDAdjustment.Name = "lblBndLCDAdjustment"
        Me.lblBndLCDAdjustment.Size = New System.Drawing.Size(102, 13)
        Me.lblBndLCDAdjustment.TabIndex = 62
        Me.lblBndLCDAdjustment.Text = "lblBndLCDAdjustment"
        '
        'txtBndLCDAdjustment
        '
        Me.txtBndLCDAdjustment.Location = New System.Drawing.Point(208, 99)
        Me.txtBndLCDAdjustment.Name = "txtBndLCDAdjustment"
        Me.txtBndLCDAdjustment.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtBndLCDAdjustment.Properties.Appearance.Options.UseBackColor = True
        Me.txtBndLCDAdjustment.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtBndLCDAdjustment.Size = New System.Drawing.Size(150, 20)
        Me.txtBndLCDAdjustment.TabIndex = 4
        ConditionValidationRule18.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule18.ErrorText = "This value is not valid"
        Me.dvpBndP2.SetValidationRule(Me.txtBndLCDAdjustment, ConditionValidationRule18)
        '
        'lblBndExcelBasis
        '
        Me.lblBndExcelBasis.Location = New System.Drawing.Point(423, 99)
        Me.lblBndExcelBasis.Name = "lblBndExcelBasis"
        Me.lblBndExcelBasis.Size = New System.Drawing.Size(77, 13)
        Me.lblBndExcelBasis.TabIndex = 66
        Me.lblBndExcelBasis.Text = "lblBndExcelBasis"
        '
        'lblBndMaturityDate
        '
        Me.lblBndMaturityDate.Location = New System.Drawing.Point(45, 156)
        Me.lblBndMaturityDate.Name = "lblBndMaturityDate"
        Me.lblBndMaturityDate.Size = New System.Drawing.Size(91, 13)
        Me.lblBndMaturityDate.TabIndex = 65
        Me.lblBndMaturityDate.Text = "lblBndMaturityDate"
        '
        'lblBndCoupon
        '
        Me.lblBndCoupon.Location = New System.Drawing.Point(45, 71)
        Me.lblBndCoupon.Name = "lblBndCoupon"
        Me.lblBndCoupon.Size = New System.Drawing.Size(65, 13)
        Me.lblBndCoupon.TabIndex = 61
        Me.lblBndCoupon.Text = "lblBndCoupon"
        '
        'txtBndCoupon
        '
        Me.txtBndCoupon.Location = New System.Drawing.Point(208, 71)
        Me.txtBndCoupon.Name = "txtBndCoupon"
        Me.txtBndCoupon.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtBndCoupon.Properties.Appearance.Options.UseBackColor = True
        Me.txtBndCoupon.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtBndCoupon.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtBndCoupon.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.txtBndCoupon.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtBndCoupon.Size = New System.Drawing.Size(150, 20)
        Me.txtBndCoupon.TabIndex = 3
        ConditionValidationRule19.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule19.ErrorText = "This value is not valid"
        Me.dvpBndP2.SetValidationRule(Me.txtBndCoupon, ConditionValidationRule19)
        '
        'lblBndFrequency
        '
        Me.lblBndFrequency.Location = New System.Drawing.Point(45, 42)
        Me.lblBndFrequency.Name = "lblBndFrequency"
        Me.lblBndFrequency.Size = New System.Drawing.Size(79, 13)
        Me.lblBndFrequency.TabIndex = 60
        Me.lblBndFrequency.Text = "lblBndFrequency"
        '
        'txtBndFrequency
        '
        Me.txtBndFrequency.Location = New System.Drawing.Point(208, 42)
        Me.txtBndFrequency.Name = "txtBndFrequency"
        Me.txtBndFrequency.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtBndFrequency.Properties.Appearance.Options.UseBackColor = True
        Me.txtBndFrequency.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.txtBndFrequency.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtBndFrequency.Size = New System.Drawing.Size(150, 20)
        Me.txtBndFrequency.TabIndex = 2
        ConditionValidationRule20.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.GreaterOrEqual
        ConditionValidationRule20.ErrorText = "Value must greater than 0"
        ConditionValidationRule20.Value1 = "1"
        Me.dvpBndP2.SetValidationRule(Me.txtBndFrequency, ConditionValidationRule20)
        '
        'EquityP2
        '
        Me.EquityP2.Controls.Add(Me.gcEquityP2)
        Me.EquityP2.DescriptionText = ""
        Me.EquityP2.Name = "EquityP2"
        Me.EquityP2.Size = New System.Drawing.Size(795, 443)
        Me.EquityP2.Text = "EquityP2Text"
        '
        'gcEquityP2
        '
        Me.gcEquityP2.Controls.Add(Me.cmbEqtValMethod)
        Me.gcEquityP2.Controls.Add(Me.lblEqtValMethod)
        Me.gcEquityP2.Controls.Add(Me.TxtEqtLotRoundingOverwrite)
        Me.gcEquityP2.Controls.Add(Me.lblLotRoundingOverwrite)
        Me.gcEquityP2.Controls.Add(Me.calEqtExePrice)
        Me.gcEquityP2.Controls.Add(Me.txtEqtCusAddDesc)
        Me.gcEquityP2.Controls.Add(Me.CmbEqtStockType)
        Me.gcEquityP2.Controls.Add(Me.CmbEqtStockExchange)
        Me.gcEquityP2.Controls.Add(Me.CmbEqtBoard)
        Me.gcEquityP2.Controls.Add(Me.dtEqtMaturityDate)
        Me.gcEquityP2.Controls.Add(Me.lblEqtMaturityDate)
        Me.gcEquityP2.Controls.Add(Me.lblEqtStockType)
        Me.gcEquityP2.Controls.Add(Me.CmbEqtForeignStock)
        Me.gcEquityP2.Controls.Add(Me.dtEqtExeDate)
        Me.gcEquityP2.Controls.Add(Me.CmbEqtUnitTrust)
        Me.gcEquityP2.Controls.Add(Me.lblEqtCustAddress)
        Me.gcEquityP2.Controls.Add(Me.lblEqtExerciseDate)
        Me.gcEquityP2.Controls.Add(Me.lblEqtParValue)
        Me.gcEquityP2.Controls.Add(Me.txtEqtParValue)
        Me.gcEquityP2.Controls.Add(Me.lblEqtExercisePrice)
        Me.gcEquityP2.Controls.Add(Me.lblEqtForeignStock)
        Me.gcEquityP2.Controls.Add(Me.lblEqtOtherCode2)
        Me.gcEquityP2.Controls.Add(Me.txtEqtOC2)
        Me.gcEquityP2.Controls.Add(Me.lblEqtOtherCode1)
        Me.gcEquityP2.Controls.Add(Me.txtEqtOC1)
        Me.gcEquityP2.Controls.Add(Me.lblEqtStockExchg)
        Me.gcEquityP2.Controls.Add(Me.lblEqtTransactionCall)
        Me.gcEquityP2.Controls.Add(Me.txtEqtTranCall)
        Me.gcEquityP2.Controls.Add(Me.lblEqtBoard)
        Me.gcEquityP2.Controls.Add(Me.lblEqtUnitTrust)
        Me.gcEquityP2.Controls.Add(Me.txtEqtPaidUpCap)
        Me.gcEquityP2.Controls.Add(Me.lblEqtPaidUpCapital)
        Me.gcEquityP2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcEquityP2.Location = New System.Drawing.Point(0, 0)
        Me.gcEquityP2.Name = "gcEquityP2"
        Me.gcEquityP2.Size = New System.Drawing.Size(795, 443)
        Me.gcEquityP2.TabIndex = 0
        Me.gcEquityP2.Text = "gcEquityP2"
        '
        'cmbEqtValMethod
        '
        Me.cmbEqtValMethod.Location = New System.Drawing.Point(196, 232)
        Me.cmbEqtValMethod.Name = "cmbEqtValMethod"
        Me.cmbEqtValMethod.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbEqtValMethod.Properties.Appearance.Options.UseBackColor = True
        Me.cmbEqtValMethod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbEqtValMethod.Properties.DropDownRows = 8
        Me.cmbEqtValMethod.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbEqtValMethod.Properties.HotTrackItems = False
        Me.cmbEqtValMethod.Properties.NullText = ""
        Me.cmbEqtValMethod.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoSearch
        Me.cmbEqtValMethod.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.DoubleClick
        Me.cmbEqtValMethod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbEqtValMethod.Size = New System.Drawing.Size(150, 20)
        Me.cmbEqtValMethod.TabIndex = 7
        ConditionValidationRule21.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule21.ErrorText = "This value is not valid"
        Me.dvpEqtP2.SetValidationRule(Me.cmbEqtValMethod, ConditionValidationRule21)
        '
        'lblEqtValMethod
        '
        Me.lblEqtValMethod.Location = New System.Drawing.Point(64, 237)
        Me.lblEqtValMethod.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblEqtValMethod.Name = "lblEqtValMethod"
        Me.lblEqtValMethod.Size = New System.Drawing.Size(76, 13)
        Me.lblEqtValMethod.TabIndex = 82
        Me.lblEqtValMethod.Text = "lblEqtValMethod"
        '
        'TxtEqtLotRoundingOverwrite
        '
        Me.TxtEqtLotRoundingOverwrite.EditValue = ""
        Me.TxtEqtLotRoundingOverwrite.Location = New System.Drawing.Point(520, 204)
        Me.TxtEqtLotRoundingOverwrite.Name = "TxtEqtLotRoundingOverwrite"
        Me.TxtEqtLotRoundingOverwrite.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtEqtLotRoundingOverwrite.Properties.Appearance.Options.UseBackColor = True
        Me.TxtEqtLotRoundingOverwrite.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TxtEqtLotRoundingOverwrite.Size = New System.Drawing.Size(150, 20)
        Me.TxtEqtLotRoundingOverwrite.TabIndex = 15
        ConditionValidationRule22.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule22.ErrorText = "This value is not valid"
        Me.dvpEqtP2.SetValidationRule(Me.TxtEqtLotRoundingOverwrite, ConditionValidationRule22)
        '
        'lblLotRoundingOverwrite
        '
        Me.lblLotRoundingOverwrite.Location = New System.Drawing.Point(393, 207)
        Me.lblLotRoundingOverwrite.Name = "lblLotRoundingOverwrite"
        Me.lblLotRoundingOverwrite.Size = New System.Drawing.Size(118, 13)
        Me.lblLotRoundingOverwrite.TabIndex = 46
        Me.lblLotRoundingOverwrite.Text = "lblLotRoundingOverwrite"
        '
        'calEqtExePrice
        '
        Me.calEqtExePrice.EditValue = ""
        Me.calEqtExePrice.Location = New System.Drawing.Point(520, 126)
        Me.calEqtExePrice.Name = "calEqtExePrice"
        Me.calEqtExePrice.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calEqtExePrice.Properties.Appearance.Options.UseBackColor = True
        Me.calEqtExePrice.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.calEqtExePrice.Size = New System.Drawing.Size(150, 20)
        Me.calEqtExePrice.TabIndex = 12
        ConditionValidationRule23.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule23.ErrorText = "This value is not valid"
        Me.dvpEqtP2.SetValidationRule(Me.calEqtExePrice, ConditionValidationRule23)
        '
        'txtEqtCusAddDesc
        '
        Me.txtEqtCusAddDesc.Location = New System.Drawing.Point(196, 261)
        Me.txtEqtCusAddDesc.Name = "txtEqtCusAddDesc"
        Me.txtEqtCusAddDesc.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtEqtCusAddDesc.Properties.Appearance.Options.UseBackColor = True
        Me.txtEqtCusAddDesc.Size = New System.Drawing.Size(474, 37)
        Me.txtEqtCusAddDesc.TabIndex = 8
        '
        'CmbEqtStockType
        '
        Me.CmbEqtStockType.Location = New System.Drawing.Point(196, 178)
        Me.CmbEqtStockType.Name = "CmbEqtStockType"
        Me.CmbEqtStockType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEqtStockType.Properties.Appearance.Options.UseBackColor = True
    End Sub

End Class
