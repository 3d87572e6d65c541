Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports System.Deployment.Application
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports System.ComponentModel
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Export
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports FendarenCommonLib.Misc
Imports System.Transactions

Partial Class FormStockWizard
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim ConditionValidationRule24 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule25 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule26 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule27 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule28 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule29 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule30 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule31 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule32 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule33 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule34 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule35 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule36 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule37 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule38 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.CMBBNDIndexCalcCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBBNDIndexCalcCode.Size = New System.Drawing.Size(130, 20)
        Me.CMBBNDIndexCalcCode.TabIndex = 33
        ConditionValidationRule24.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule24.ErrorText = "This value is not valid"
        Me.dvpBndP3.SetValidationRule(Me.CMBBNDIndexCalcCode, ConditionValidationRule24)
        '
        'LblIndexCalcCode
        '
        Me.LblIndexCalcCode.Location = New System.Drawing.Point(45, 116)
        Me.LblIndexCalcCode.Name = "LblIndexCalcCode"
        Me.LblIndexCalcCode.Size = New System.Drawing.Size(86, 13)
        Me.LblIndexCalcCode.TabIndex = 32
        Me.LblIndexCalcCode.Text = "LblIndexCalcCode"
        '
        'CMBBndIndexCode
        '
        Me.CMBBndIndexCode.Location = New System.Drawing.Point(208, 77)
        Me.CMBBndIndexCode.Name = "CMBBndIndexCode"
        Me.CMBBndIndexCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CMBBndIndexCode.Properties.Appearance.Options.UseBackColor = True
        Me.CMBBndIndexCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CMBBndIndexCode.Properties.DropDownRows = 8
        Me.CMBBndIndexCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CMBBndIndexCode.Properties.HotTrackItems = False
        Me.CMBBndIndexCode.Properties.NullText = ""
        Me.CMBBndIndexCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CMBBndIndexCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CMBBndIndexCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CMBBndIndexCode.Size = New System.Drawing.Size(130, 20)
        Me.CMBBndIndexCode.TabIndex = 30
        ConditionValidationRule25.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule25.ErrorText = "This value is not valid"
        Me.dvpBndP3.SetValidationRule(Me.CMBBndIndexCode, ConditionValidationRule25)
        '
        'LblBndIndexCode
        '
        Me.LblBndIndexCode.Location = New System.Drawing.Point(45, 80)
        Me.LblBndIndexCode.Name = "LblBndIndexCode"
        Me.LblBndIndexCode.Size = New System.Drawing.Size(84, 13)
        Me.LblBndIndexCode.TabIndex = 31
        Me.LblBndIndexCode.Text = "LblBndIndexCode"
        '
        'CmbIndexType
        '
        Me.CmbIndexType.Location = New System.Drawing.Point(208, 41)
        Me.CmbIndexType.Name = "CmbIndexType"
        Me.CmbIndexType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbIndexType.Properties.Appearance.Options.UseBackColor = True
        Me.CmbIndexType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbIndexType.Size = New System.Drawing.Size(150, 20)
        Me.CmbIndexType.TabIndex = 29
        ConditionValidationRule26.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule26.ErrorText = "This value is not valid"
        Me.dvpBndP3.SetValidationRule(Me.CmbIndexType, ConditionValidationRule26)
        '
        'LblBndIndexType
        '
        Me.LblBndIndexType.Location = New System.Drawing.Point(45, 44)
        Me.LblBndIndexType.Name = "LblBndIndexType"
        Me.LblBndIndexType.Size = New System.Drawing.Size(65, 13)
        Me.LblBndIndexType.TabIndex = 2
        Me.LblBndIndexType.Text = "LblIndexType"
        '
        'IRSMain
        '
        Me.IRSMain.Controls.Add(Me.gcIRSMain)
        Me.IRSMain.DescriptionText = ""
        Me.IRSMain.Name = "IRSMain"
        Me.IRSMain.Size = New System.Drawing.Size(795, 443)
        Me.IRSMain.Text = "IRSMainText"
        '
        'gcIRSMain
        '
        Me.gcIRSMain.Controls.Add(Me.pcTxIRSCurrAll)
        Me.gcIRSMain.Controls.Add(Me.pcTxtIRSCurr1)
        Me.gcIRSMain.Controls.Add(Me.pcIRSAll)
        Me.gcIRSMain.Controls.Add(Me.pcIRSCurrPair)
        Me.gcIRSMain.Controls.Add(Me.lblIRSStockDesc)
        Me.gcIRSMain.Controls.Add(Me.lblIRSStockName)
        Me.gcIRSMain.Controls.Add(Me.txtIRSStockDesc)
        Me.gcIRSMain.Controls.Add(Me.txtIRSStockName)
        Me.gcIRSMain.Controls.Add(Me.LabelControl4)
        Me.gcIRSMain.Controls.Add(Me.txtIRSType)
        Me.gcIRSMain.Controls.Add(Me.lblIRSStockCode)
        Me.gcIRSMain.Controls.Add(Me.cmbIRSType)
        Me.gcIRSMain.Controls.Add(Me.lblIRSType)
        Me.gcIRSMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcIRSMain.Location = New System.Drawing.Point(0, 0)
        Me.gcIRSMain.Name = "gcIRSMain"
        Me.gcIRSMain.Size = New System.Drawing.Size(795, 443)
        Me.gcIRSMain.TabIndex = 0
        Me.gcIRSMain.Text = "gcIRSMain"
        '
        'pcTxIRSCurrAll
        '
        Me.pcTxIRSCurrAll.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pcTxIRSCurrAll.Controls.Add(Me.LabelControl9)
        Me.pcTxIRSCurrAll.Controls.Add(Me.txtIRSCur2)
        Me.pcTxIRSCurrAll.Controls.Add(Me.txtIRSCshCP)
        Me.pcTxIRSCurrAll.Controls.Add(Me.txtIRSFixTenor)
        Me.pcTxIRSCurrAll.Controls.Add(Me.lblIRSFixTenor)
        Me.pcTxIRSCurrAll.Location = New System.Drawing.Point(333, 49)
        Me.pcTxIRSCurrAll.Name = "pcTxIRSCurrAll"
        Me.pcTxIRSCurrAll.Size = New System.Drawing.Size(388, 25)
        Me.pcTxIRSCurrAll.TabIndex = 236589
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(66, 9)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl9.TabIndex = 10
        Me.LabelControl9.Text = "*"
        '
        'txtIRSCur2
        '
        Me.txtIRSCur2.Location = New System.Drawing.Point(2, 3)
        Me.txtIRSCur2.Name = "txtIRSCur2"
        Me.txtIRSCur2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtIRSCur2.Properties.Appearance.Options.UseBackColor = True
        Me.txtIRSCur2.Properties.ReadOnly = True
        Me.txtIRSCur2.Size = New System.Drawing.Size(58, 20)
        Me.txtIRSCur2.TabIndex = 23456
        '
        'txtIRSCshCP
        '
        Me.txtIRSCshCP.Location = New System.Drawing.Point(78, 3)
        Me.txtIRSCshCP.Name = "txtIRSCshCP"
        Me.txtIRSCshCP.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtIRSCshCP.Properties.Appearance.Options.UseBackColor = True
        Me.txtIRSCshCP.Properties.ReadOnly = True
        Me.txtIRSCshCP.Size = New System.Drawing.Size(130, 20)
        Me.txtIRSCshCP.TabIndex = 24456
        '
        'txtIRSFixTenor
        '
        Me.txtIRSFixTenor.Location = New System.Drawing.Point(224, 3)
        Me.txtIRSFixTenor.Name = "txtIRSFixTenor"
        Me.txtIRSFixTenor.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtIRSFixTenor.Properties.Appearance.Options.UseBackColor = True
        Me.txtIRSFixTenor.Properties.ReadOnly = True
        Me.txtIRSFixTenor.Size = New System.Drawing.Size(100, 20)
        Me.txtIRSFixTenor.TabIndex = 25456
        '
        'lblIRSFixTenor
        '
        Me.lblIRSFixTenor.Location = New System.Drawing.Point(212, 8)
        Me.lblIRSFixTenor.Name = "lblIRSFixTenor"
        Me.lblIRSFixTenor.Size = New System.Drawing.Size(6, 13)
        Me.lblIRSFixTenor.TabIndex = 11
        Me.lblIRSFixTenor.Text = "*"
        '
        'pcTxtIRSCurr1
        '
        Me.pcTxtIRSCurr1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pcTxtIRSCurr1.Controls.Add(Me.txtIRSCur1)
        Me.pcTxtIRSCurr1.Controls.Add(Me.LabelControl5)
        Me.pcTxtIRSCurr1.Location = New System.Drawing.Point(259, 49)
        Me.pcTxtIRSCurr1.Name = "pcTxtIRSCurr1"
        Me.pcTxtIRSCurr1.Size = New System.Drawing.Size(77, 25)
        Me.pcTxtIRSCurr1.TabIndex = 60
        '
        'txtIRSCur1
        '
        Me.txtIRSCur1.Location = New System.Drawing.Point(3, 3)
        Me.txtIRSCur1.Name = "txtIRSCur1"
        Me.txtIRSCur1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtIRSCur1.Properties.Appearance.Options.UseBackColor = True
        Me.txtIRSCur1.Properties.ReadOnly = True
        Me.txtIRSCur1.Size = New System.Drawing.Size(58, 20)
        Me.txtIRSCur1.TabIndex = 22456
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(67, 8)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl5.TabIndex = 9
        Me.LabelControl5.Text = "*"
        '
        'pcIRSAll
        '
        Me.pcIRSAll.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pcIRSAll.Controls.Add(Me.cmbIRSValMethod)
        Me.pcIRSAll.Controls.Add(Me.lblIRSComplianceAssetClass)
        Me.pcIRSAll.Controls.Add(Me.lblIRSValMethod)
        Me.pcIRSAll.Controls.Add(Me.cmbIRSComplianceAssetClass)
        Me.pcIRSAll.Controls.Add(Me.cmbIRSStockCycle)
        Me.pcIRSAll.Controls.Add(Me.lblIRSSettleCurr)
        Me.pcIRSAll.Controls.Add(Me.cmbIRSSettleCurr)
        Me.pcIRSAll.Controls.Add(Me.calcIRSFixTenor)
        Me.pcIRSAll.Controls.Add(Me.lblIRSCPCode)
        Me.pcIRSAll.Controls.Add(Me.cmbIRSIDSource)
        Me.pcIRSAll.Controls.Add(Me.lblIRSAssetClass)
        Me.pcIRSAll.Controls.Add(Me.lblIRSIDSource)
        Me.pcIRSAll.Controls.Add(Me.lblIRSAccType)
        Me.pcIRSAll.Controls.Add(Me.cmbIRSIssuerCode)
        Me.pcIRSAll.Controls.Add(Me.cmbIRSCPCode)
        Me.pcIRSAll.Controls.Add(Me.lblIRSIssuerCode)
        Me.pcIRSAll.Controls.Add(Me.cmbIRSAssetClass)
        Me.pcIRSAll.Controls.Add(Me.cmbIRSDeclare)
        Me.pcIRSAll.Controls.Add(Me.lblIRSStockCycle)
        Me.pcIRSAll.Controls.Add(Me.cmbIRSAccType)
        Me.pcIRSAll.Controls.Add(Me.lblIRSDeclare)
        Me.pcIRSAll.Controls.Add(Me.lblIRSCountryID)
        Me.pcIRSAll.Controls.Add(Me.txtIRSISINCode)
        Me.pcIRSAll.Controls.Add(Me.lblIRSStockCurrency)
        Me.pcIRSAll.Controls.Add(Me.lblIRSISINCode)
        Me.pcIRSAll.Controls.Add(Me.lblIRSExchange)
        Me.pcIRSAll.Controls.Add(Me.lblIRSRebatableRate)
        Me.pcIRSAll.Controls.Add(Me.cmbIRSCountryID)
        Me.pcIRSAll.Controls.Add(Me.calcIRSRebatableRate)
        Me.pcIRSAll.Controls.Add(Me.cmbIRSStockCurrency)
        Me.pcIRSAll.Controls.Add(Me.cmbIRSRebatableFlag)
        Me.pcIRSAll.Controls.Add(Me.cmbIRSExchange)
        Me.pcIRSAll.Controls.Add(Me.lblIRSRebatableFlag)
        Me.pcIRSAll.Controls.Add(Me.lblIRSFixingTenor)
        Me.pcIRSAll.Controls.Add(Me.lblIRSMultiplier)
        Me.pcIRSAll.Controls.Add(Me.calcIRSMultiplier)
        Me.pcIRSAll.Controls.Add(Me.cmbIRSIslamicFlag)
        Me.pcIRSAll.Controls.Add(Me.lblIRSListed)
        Me.pcIRSAll.Controls.Add(Me.lblIRSIslamicFlag)
        Me.pcIRSAll.Controls.Add(Me.cmbIRSListed)
        Me.pcIRSAll.Location = New System.Drawing.Point(48, 175)
        Me.pcIRSAll.Name = "pcIRSAll"
        Me.pcIRSAll.Size = New System.Drawing.Size(676, 261)
        Me.pcIRSAll.TabIndex = 59
        '
        'cmbIRSValMethod
        '
        Me.cmbIRSValMethod.Location = New System.Drawing.Point(489, 232)
        Me.cmbIRSValMethod.Name = "cmbIRSValMethod"
        Me.cmbIRSValMethod.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbIRSValMethod.Properties.Appearance.Options.UseBackColor = True
        Me.cmbIRSValMethod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.OK)})
        Me.cmbIRSValMethod.Properties.DropDownRows = 8
        Me.cmbIRSValMethod.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbIRSValMethod.Properties.HotTrackItems = False
        Me.cmbIRSValMethod.Properties.NullText = ""
        Me.cmbIRSValMethod.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbIRSValMethod.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbIRSValMethod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbIRSValMethod.Size = New System.Drawing.Size(150, 20)
        Me.cmbIRSValMethod.TabIndex = 25
        ConditionValidationRule27.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule27.ErrorText = "This value is not valid"
        Me.dvpIRS.SetValidationRule(Me.cmbIRSValMethod, ConditionValidationRule27)
        '
        'lblIRSComplianceAssetClass
        '
        Me.lblIRSComplianceAssetClass.Location = New System.Drawing.Point(13, 82)
        Me.lblIRSComplianceAssetClass.Name = "lblIRSComplianceAssetClass"
        Me.lblIRSComplianceAssetClass.Size = New System.Drawing.Size(133, 13)
        Me.lblIRSComplianceAssetClass.TabIndex = 56
        Me.lblIRSComplianceAssetClass.Text = "lblIRSComplianceAssetClass"
        '
        'lblIRSValMethod
        '
        Me.lblIRSValMethod.Location = New System.Drawing.Point(363, 234)
        Me.lblIRSValMethod.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblIRSValMethod.Name = "lblIRSValMethod"
        Me.lblIRSValMethod.Size = New System.Drawing.Size(77, 13)
        Me.lblIRSValMethod.TabIndex = 236590
        Me.lblIRSValMethod.Text = "lblIRSValMethod"
        '
        'cmbIRSComplianceAssetClass
        '
        Me.cmbIRSComplianceAssetClass.Location = New System.Drawing.Point(138, 80)
        Me.cmbIRSComplianceAssetClass.Name = "cmbIRSComplianceAssetClass"
        Me.cmbIRSComplianceAssetClass.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbIRSComplianceAssetClass.Properties.Appearance.Options.UseBackColor = True
        Me.cmbIRSComplianceAssetClass.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.OK)})
        Me.cmbIRSComplianceAssetClass.Properties.DropDownRows = 8
        Me.cmbIRSComplianceAssetClass.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbIRSComplianceAssetClass.Properties.HotTrackItems = False
        Me.cmbIRSComplianceAssetClass.Properties.NullText = ""
        Me.cmbIRSComplianceAssetClass.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbIRSComplianceAssetClass.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbIRSComplianceAssetClass.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbIRSComplianceAssetClass.Size = New System.Drawing.Size(150, 20)
        Me.cmbIRSComplianceAssetClass.TabIndex = 9
        ConditionValidationRule28.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule28.ErrorText = "This value is not valid"
        Me.dvpIRS.SetValidationRule(Me.cmbIRSComplianceAssetClass, ConditionValidationRule28)
        '
        'cmbIRSStockCycle
        '
        Me.cmbIRSStockCycle.Location = New System.Drawing.Point(138, 232)
        Me.cmbIRSStockCycle.Name = "cmbIRSStockCycle"
        Me.cmbIRSStockCycle.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbIRSStockCycle.Properties.Appearance.Options.UseBackColor = True
        Me.cmbIRSStockCycle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbIRSStockCycle.Properties.DropDownRows = 8
        Me.cmbIRSStockCycle.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbIRSStockCycle.Properties.HotTrackItems = False
        Me.cmbIRSStockCycle.Properties.NullText = ""
        Me.cmbIRSStockCycle.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbIRSStockCycle.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbIRSStockCycle.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbIRSStockCycle.Size = New System.Drawing.Size(150, 20)
        Me.cmbIRSStockCycle.TabIndex = 15
        ConditionValidationRule29.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule29.ErrorText = "This value is not valid"
        Me.dvpIRS.SetValidationRule(Me.cmbIRSStockCycle, ConditionValidationRule29)
        '
        'lblIRSSettleCurr
        '
        Me.lblIRSSettleCurr.Location = New System.Drawing.Point(13, 7)
        Me.lblIRSSettleCurr.Name = "lblIRSSettleCurr"
        Me.lblIRSSettleCurr.Size = New System.Drawing.Size(76, 13)
        Me.lblIRSSettleCurr.TabIndex = 19
        Me.lblIRSSettleCurr.Text = "lblIRSSettleCurr"
        '
        'cmbIRSSettleCurr
        '
        Me.cmbIRSSettleCurr.Location = New System.Drawing.Point(138, 4)
        Me.cmbIRSSettleCurr.Name = "cmbIRSSettleCurr"
        Me.cmbIRSSettleCurr.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbIRSSettleCurr.Properties.Appearance.Options.UseBackColor = True
        Me.cmbIRSSettleCurr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.OK)})
        Me.cmbIRSSettleCurr.Properties.DropDownRows = 8
        Me.cmbIRSSettleCurr.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbIRSSettleCurr.Properties.HotTrackItems = False
        Me.cmbIRSSettleCurr.Properties.NullText = ""
        Me.cmbIRSSettleCurr.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbIRSSettleCurr.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbIRSSettleCurr.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbIRSSettleCurr.Size = New System.Drawing.Size(150, 20)
        Me.cmbIRSSettleCurr.TabIndex = 6
        ConditionValidationRule30.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule30.ErrorText = "This value is not valid"
        Me.dvpIRS.SetValidationRule(Me.cmbIRSSettleCurr, ConditionValidationRule30)
        '
        'calcIRSFixTenor
        '
        Me.calcIRSFixTenor.Location = New System.Drawing.Point(138, 206)
        Me.calcIRSFixTenor.Name = "calcIRSFixTenor"
        Me.calcIRSFixTenor.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcIRSFixTenor.Properties.Appearance.Options.UseBackColor = True
        Me.calcIRSFixTenor.Properties.DisplayFormat.FormatString = "#0"
        Me.calcIRSFixTenor.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcIRSFixTenor.Properties.EditFormat.FormatString = "#0"
        Me.calcIRSFixTenor.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcIRSFixTenor.Properties.Mask.EditMask = "d0"
        Me.calcIRSFixTenor.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calcIRSFixTenor.Size = New System.Drawing.Size(100, 20)
        Me.calcIRSFixTenor.TabIndex = 14
        ConditionValidationRule31.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule31.ErrorText = "This value is not valid"
        Me.dvpIRS.SetValidationRule(Me.calcIRSFixTenor, ConditionValidationRule31)
        '
        'lblIRSCPCode
        '
        Me.lblIRSCPCode.Location = New System.Drawing.Point(13, 32)
        Me.lblIRSCPCode.Name = "lblIRSCPCode"
        Me.lblIRSCPCode.Size = New System.Drawing.Size(65, 13)
        Me.lblIRSCPCode.TabIndex = 22
        Me.lblIRSCPCode.Text = "lblIRSCPCode"
        '
        'cmbIRSIDSource
        '
        Me.cmbIRSIDSource.Location = New System.Drawing.Point(489, 204)
        Me.cmbIRSIDSource.Name = "cmbIRSIDSource"
        Me.cmbIRSIDSource.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbIRSIDSource.Properties.Appearance.Options.UseBackColor = True
        Me.cmbIRSIDSource.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbIRSIDSource.Properties.DropDownRows = 8
        Me.cmbIRSIDSource.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbIRSIDSource.Properties.HotTrackItems = False
        Me.cmbIRSIDSource.Properties.NullText = ""
        Me.cmbIRSIDSource.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbIRSIDSource.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbIRSIDSource.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbIRSIDSource.Size = New System.Drawing.Size(150, 20)
        Me.cmbIRSIDSource.TabIndex = 24
        ConditionValidationRule32.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule32.ErrorText = "This value is not valid"
        Me.dvpIRS.SetValidationRule(Me.cmbIRSIDSource, ConditionValidationRule32)
        '
        'lblIRSAssetClass
        '
        Me.lblIRSAssetClass.Location = New System.Drawing.Point(13, 57)
        Me.lblIRSAssetClass.Name = "lblIRSAssetClass"
        Me.lblIRSAssetClass.Size = New System.Drawing.Size(79, 13)
        Me.lblIRSAssetClass.TabIndex = 23
        Me.lblIRSAssetClass.Text = "lblIRSAssetClass"
        '
        'lblIRSIDSource
        '
        Me.lblIRSIDSource.Location = New System.Drawing.Point(364, 207)
        Me.lblIRSIDSource.Name = "lblIRSIDSource"
        Me.lblIRSIDSource.Size = New System.Drawing.Size(71, 13)
        Me.lblIRSIDSource.TabIndex = 54
        Me.lblIRSIDSource.Text = "lblIRSIDSource"
        '
        'lblIRSAccType
        '
        Me.lblIRSAccType.Location = New System.Drawing.Point(13, 109)
        Me.lblIRSAccType.Name = "lblIRSAccType"
        Me.lblIRSAccType.Size = New System.Drawing.Size(68, 13)
        Me.lblIRSAccType.TabIndex = 24
        Me.lblIRSAccType.Text = "lblIRSAccType"
        '
        'cmbIRSIssuerCode
        '
        Me.cmbIRSIssuerCode.Location = New System.Drawing.Point(489, 179)
        Me.cmbIRSIssuerCode.Name = "cmbIRSIssuerCode"
        Me.cmbIRSIssuerCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbIRSIssuerCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbIRSIssuerCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.OK)})
        Me.cmbIRSIssuerCode.Properties.DropDownRows = 8
        Me.cmbIRSIssuerCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbIRSIssuerCode.Properties.HotTrackItems = False
        Me.cmbIRSIssuerCode.Properties.NullText = ""
        Me.cmbIRSIssuerCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbIRSIssuerCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbIRSIssuerCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbIRSIssuerCode.Size = New System.Drawing.Size(150, 20)
        Me.cmbIRSIssuerCode.TabIndex = 23
        ConditionValidationRule33.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule33.ErrorText = "This value is not valid"
        Me.dvpIRS.SetValidationRule(Me.cmbIRSIssuerCode, ConditionValidationRule33)
        '
        'cmbIRSCPCode
        '
        Me.cmbIRSCPCode.Location = New System.Drawing.Point(138, 29)
        Me.cmbIRSCPCode.Name = "cmbIRSCPCode"
        Me.cmbIRSCPCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbIRSCPCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbIRSCPCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.OK)})
        Me.cmbIRSCPCode.Properties.DropDownRows = 8
        Me.cmbIRSCPCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbIRSCPCode.Properties.HotTrackItems = False
        Me.cmbIRSCPCode.Properties.NullText = ""
        Me.cmbIRSCPCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbIRSCPCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbIRSCPCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbIRSCPCode.Size = New System.Drawing.Size(150, 20)
        Me.cmbIRSCPCode.TabIndex = 7
        ConditionValidationRule34.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule34.ErrorText = "This value is not valid"
        Me.dvpIRS.SetValidationRule(Me.cmbIRSCPCode, ConditionValidationRule34)
        '
        'lblIRSIssuerCode
        '
        Me.lblIRSIssuerCode.Location = New System.Drawing.Point(364, 182)
        Me.lblIRSIssuerCode.Name = "lblIRSIssuerCode"
        Me.lblIRSIssuerCode.Size = New System.Drawing.Size(82, 13)
        Me.lblIRSIssuerCode.TabIndex = 52
        Me.lblIRSIssuerCode.Text = "lblIRSIssuerCode"
        '
        'cmbIRSAssetClass
        '
        Me.cmbIRSAssetClass.Location = New System.Drawing.Point(138, 54)
        Me.cmbIRSAssetClass.Name = "cmbIRSAssetClass"
        Me.cmbIRSAssetClass.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbIRSAssetClass.Properties.Appearance.Options.UseBackColor = True
        Me.cmbIRSAssetClass.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.OK)})
        Me.cmbIRSAssetClass.Properties.DropDownRows = 8
        Me.cmbIRSAssetClass.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbIRSAssetClass.Properties.HotTrackItems = False
        Me.cmbIRSAssetClass.Properties.NullText = ""
        Me.cmbIRSAssetClass.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbIRSAssetClass.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbIRSAssetClass.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbIRSAssetClass.Size = New System.Drawing.Size(150, 20)
        Me.cmbIRSAssetClass.TabIndex = 8
        ConditionValidationRule35.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule35.ErrorText = "This value is not valid"
        Me.dvpIRS.SetValidationRule(Me.cmbIRSAssetClass, ConditionValidationRule35)
        '
        'cmbIRSDeclare
        '
        Me.cmbIRSDeclare.Location = New System.Drawing.Point(489, 154)
        Me.cmbIRSDeclare.Name = "cmbIRSDeclare"
        Me.cmbIRSDeclare.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbIRSDeclare.Properties.Appearance.Options.UseBackColor = True
        Me.cmbIRSDeclare.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbIRSDeclare.Size = New System.Drawing.Size(150, 20)
        Me.cmbIRSDeclare.TabIndex = 22
        '
        'lblIRSStockCycle
        '
        Me.lblIRSStockCycle.Location = New System.Drawing.Point(13, 234)
        Me.lblIRSStockCycle.Name = "lblIRSStockCycle"
        Me.lblIRSStockCycle.Size = New System.Drawing.Size(79, 13)
        Me.lblIRSStockCycle.TabIndex = 36
        Me.lblIRSStockCycle.Text = "lblIRSStockCycle"
        '
        'cmbIRSAccType
        '
        Me.cmbIRSAccType.Location = New System.Drawing.Point(138, 106)
        Me.cmbIRSAccType.Name = "cmbIRSAccType"
        Me.cmbIRSAccType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbIRSAccType.Properties.Appearance.Options.UseBackColor = True
        Me.cmbIRSAccType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbIRSAccType.Properties.DropDownRows = 8
        Me.cmbIRSAccType.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbIRSAccType.Properties.HotTrackItems = False
        Me.cmbIRSAccType.Properties.NullText = ""
        Me.cmbIRSAccType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbIRSAccType.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbIRSAccType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbIRSAccType.Size = New System.Drawing.Size(150, 20)
        Me.cmbIRSAccType.TabIndex = 10
        ConditionValidationRule36.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule36.ErrorText = "This value is not valid"
        Me.dvpIRS.SetValidationRule(Me.cmbIRSAccType, ConditionValidationRule36)
        '
        'lblIRSDeclare
        '
        Me.lblIRSDeclare.Location = New System.Drawing.Point(364, 157)
        Me.lblIRSDeclare.Name = "lblIRSDeclare"
        Me.lblIRSDeclare.Size = New System.Drawing.Size(63, 13)
        Me.lblIRSDeclare.TabIndex = 50
        Me.lblIRSDeclare.Text = "lblIRSDeclare"
        '
        'lblIRSCountryID
        '
        Me.lblIRSCountryID.Location = New System.Drawing.Point(13, 134)
        Me.lblIRSCountryID.Name = "lblIRSCountryID"
        Me.lblIRSCountryID.Size = New System.Drawing.Size(77, 13)
        Me.lblIRSCountryID.TabIndex = 28
        Me.lblIRSCountryID.Text = "lblIRSCountryID"
        '
        'txtIRSISINCode
        '
        Me.txtIRSISINCode.Location = New System.Drawing.Point(489, 129)
        Me.txtIRSISINCode.Name = "txtIRSISINCode"
        Me.txtIRSISINCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtIRSISINCode.Properties.Appearance.Options.UseBackColor = True
        Me.txtIRSISINCode.Size = New System.Drawing.Size(148, 20)
        Me.txtIRSISINCode.TabIndex = 21
        ConditionValidationRule37.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule37.ErrorText = "This value is not valid"
        Me.dvpIRS.SetValidationRule(Me.txtIRSISINCode, ConditionValidationRule37)
        '
        'lblIRSStockCurrency
        '
        Me.lblIRSStockCurrency.Location = New System.Drawing.Point(13, 159)
        Me.lblIRSStockCurrency.Name = "lblIRSStockCurrency"
        Me.lblIRSStockCurrency.Size = New System.Drawing.Size(97, 13)
        Me.lblIRSStockCurrency.TabIndex = 29
        Me.lblIRSStockCurrency.Text = "lblIRSStockCurrency"
        '
        'lblIRSISINCode
        '
        Me.lblIRSISINCode.Location = New System.Drawing.Point(364, 132)
        Me.lblIRSISINCode.Name = "lblIRSISINCode"
        Me.lblIRSISINCode.Size = New System.Drawing.Size(73, 13)
        Me.lblIRSISINCode.TabIndex = 48
        Me.lblIRSISINCode.Text = "lblIRSISINCode"
        '
        'lblIRSExchange
        '
        Me.lblIRSExchange.Location = New System.Drawing.Point(13, 184)
        Me.lblIRSExchange.Name = "lblIRSExchange"
        Me.lblIRSExchange.Size = New System.Drawing.Size(74, 13)
        Me.lblIRSExchange.TabIndex = 30
        Me.lblIRSExchange.Text = "lblIRSExchange"
        '
        'lblIRSRebatableRate
        '
        Me.lblIRSRebatableRate.Location = New System.Drawing.Point(364, 107)
        Me.lblIRSRebatableRate.Name = "lblIRSRebatableRate"
        Me.lblIRSRebatableRate.Size = New System.Drawing.Size(99, 13)
        Me.lblIRSRebatableRate.TabIndex = 47
        Me.lblIRSRebatableRate.Text = "lblIRSRebatableRate"
        '
        'cmbIRSCountryID
        '
        Me.cmbIRSCountryID.Location = New System.Drawing.Point(138, 131)
        Me.cmbIRSCountryID.Name = "cmbIRSCountryID"
        Me.cmbIRSCountryID.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbIRSCountryID.Properties.Appearance.Options.UseBackColor = True
        Me.cmbIRSCountryID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.OK)})
        Me.cmbIRSCountryID.Properties.DropDownRows = 8
        Me.cmbIRSCountryID.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbIRSCountryID.Properties.HotTrackItems = False
        Me.cmbIRSCountryID.Properties.NullText = ""
        Me.cmbIRSCountryID.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbIRSCountryID.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbIRSCountryID.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbIRSCountryID.Size = New System.Drawing.Size(150, 20)
        Me.cmbIRSCountryID.TabIndex = 11
        ConditionValidationRule38.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule38.ErrorText = "This value is not valid"
        Me.dvpIRS.SetValidationRule(Me.cmbIRSCountryID, ConditionValidationRule38)
        '
        'calcIRSRebatableRate
        '
        Me.calcIRSRebatableRate.Location = New System.Drawing.Point(489, 104)
        Me.calcIRSRebatableRate.Name = "calcIRSRebatableRate"
        Me.calcIRSRebatableRate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcIRSRebatableRate.Properties.Appearance.Options.UseBackColor = True
        Me.calcIRSRebatableRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcIRSRebatableRate.Size = New System.Drawing.Size(171, 20)
    End Sub

End Class
