Partial Class FormStockWizard
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim ConditionValidationRule40 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule41 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule42 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule43 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule44 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule45 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule46 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule47 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule48 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule49 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule50 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule51 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule52 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule53 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule54 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule55 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule56 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule57 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule58 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.CmbEqtStockType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CmbEqtStockType.Properties.DropDownRows = 8
        Me.CmbEqtStockType.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbEqtStockType.Properties.HotTrackItems = False
        Me.CmbEqtStockType.Properties.NullText = ""
        Me.CmbEqtStockType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbEqtStockType.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbEqtStockType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbEqtStockType.Size = New System.Drawing.Size(150, 20)
        Me.CmbEqtStockType.TabIndex = 5
        ConditionValidationRule40.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule40.ErrorText = "This value is not valid"
        Me.dvpEqtP2.SetValidationRule(Me.CmbEqtStockType, ConditionValidationRule40)
        '
        'CmbEqtStockExchange
        '
        Me.CmbEqtStockExchange.Location = New System.Drawing.Point(196, 152)
        Me.CmbEqtStockExchange.Name = "CmbEqtStockExchange"
        Me.CmbEqtStockExchange.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEqtStockExchange.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEqtStockExchange.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CmbEqtStockExchange.Properties.DropDownRows = 8
        Me.CmbEqtStockExchange.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbEqtStockExchange.Properties.HotTrackItems = False
        Me.CmbEqtStockExchange.Properties.NullText = ""
        Me.CmbEqtStockExchange.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbEqtStockExchange.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbEqtStockExchange.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbEqtStockExchange.Size = New System.Drawing.Size(150, 20)
        Me.CmbEqtStockExchange.TabIndex = 4
        ConditionValidationRule41.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule41.ErrorText = "This value is not valid"
        Me.dvpEqtP2.SetValidationRule(Me.CmbEqtStockExchange, ConditionValidationRule41)
        '
        'CmbEqtBoard
        '
        Me.CmbEqtBoard.Location = New System.Drawing.Point(196, 100)
        Me.CmbEqtBoard.Name = "CmbEqtBoard"
        Me.CmbEqtBoard.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEqtBoard.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEqtBoard.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbEqtBoard.Properties.DropDownRows = 8
        Me.CmbEqtBoard.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbEqtBoard.Properties.HotTrackItems = False
        Me.CmbEqtBoard.Properties.NullText = ""
        Me.CmbEqtBoard.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbEqtBoard.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbEqtBoard.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbEqtBoard.Size = New System.Drawing.Size(150, 20)
        Me.CmbEqtBoard.TabIndex = 2
        ConditionValidationRule42.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule42.ErrorText = "This value is not valid"
        Me.dvpEqtP2.SetValidationRule(Me.CmbEqtBoard, ConditionValidationRule42)
        '
        'dtEqtMaturityDate
        '
        Me.dtEqtMaturityDate.EditValue = ""
        Me.dtEqtMaturityDate.Location = New System.Drawing.Point(196, 204)
        Me.dtEqtMaturityDate.Name = "dtEqtMaturityDate"
        Me.dtEqtMaturityDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtEqtMaturityDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtEqtMaturityDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtEqtMaturityDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtEqtMaturityDate.Size = New System.Drawing.Size(125, 20)
        Me.dtEqtMaturityDate.TabIndex = 6
        ConditionValidationRule43.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule43.ErrorText = "This value is not valid"
        Me.dvpEqtP2.SetValidationRule(Me.dtEqtMaturityDate, ConditionValidationRule43)
        ConditionValidationRule44.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule44.ErrorText = "This value is not valid"
        Me.dvpEqtMain.SetValidationRule(Me.dtEqtMaturityDate, ConditionValidationRule44)
        '
        'lblEqtMaturityDate
        '
        Me.lblEqtMaturityDate.Location = New System.Drawing.Point(64, 207)
        Me.lblEqtMaturityDate.Name = "lblEqtMaturityDate"
        Me.lblEqtMaturityDate.Size = New System.Drawing.Size(89, 13)
        Me.lblEqtMaturityDate.TabIndex = 45
        Me.lblEqtMaturityDate.Text = "lblEqtMaturityDate"
        '
        'lblEqtStockType
        '
        Me.lblEqtStockType.Location = New System.Drawing.Point(64, 181)
        Me.lblEqtStockType.Name = "lblEqtStockType"
        Me.lblEqtStockType.Size = New System.Drawing.Size(76, 13)
        Me.lblEqtStockType.TabIndex = 44
        Me.lblEqtStockType.Text = "lblEqtStockType"
        '
        'CmbEqtForeignStock
        '
        Me.CmbEqtForeignStock.Location = New System.Drawing.Point(520, 48)
        Me.CmbEqtForeignStock.Name = "CmbEqtForeignStock"
        Me.CmbEqtForeignStock.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEqtForeignStock.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEqtForeignStock.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbEqtForeignStock.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.CmbEqtForeignStock.Size = New System.Drawing.Size(150, 20)
        Me.CmbEqtForeignStock.TabIndex = 9
        ConditionValidationRule45.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule45.ErrorText = "This value is not valid"
        Me.dvpEqtP2.SetValidationRule(Me.CmbEqtForeignStock, ConditionValidationRule45)
        '
        'dtEqtExeDate
        '
        Me.dtEqtExeDate.EditValue = ""
        Me.dtEqtExeDate.Location = New System.Drawing.Point(520, 100)
        Me.dtEqtExeDate.Name = "dtEqtExeDate"
        Me.dtEqtExeDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtEqtExeDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtEqtExeDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtEqtExeDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtEqtExeDate.Size = New System.Drawing.Size(125, 20)
        Me.dtEqtExeDate.TabIndex = 11
        ConditionValidationRule46.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule46.ErrorText = "This value is not valid"
        Me.dvpEqtP2.SetValidationRule(Me.dtEqtExeDate, ConditionValidationRule46)
        '
        'CmbEqtUnitTrust
        '
        Me.CmbEqtUnitTrust.Location = New System.Drawing.Point(196, 74)
        Me.CmbEqtUnitTrust.Name = "CmbEqtUnitTrust"
        Me.CmbEqtUnitTrust.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEqtUnitTrust.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEqtUnitTrust.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbEqtUnitTrust.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.CmbEqtUnitTrust.Size = New System.Drawing.Size(150, 20)
        Me.CmbEqtUnitTrust.TabIndex = 1
        ConditionValidationRule47.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule47.ErrorText = "This value is not valid"
        Me.dvpEqtP2.SetValidationRule(Me.CmbEqtUnitTrust, ConditionValidationRule47)
        '
        'lblEqtCustAddress
        '
        Me.lblEqtCustAddress.Location = New System.Drawing.Point(64, 264)
        Me.lblEqtCustAddress.Name = "lblEqtCustAddress"
        Me.lblEqtCustAddress.Size = New System.Drawing.Size(87, 13)
        Me.lblEqtCustAddress.TabIndex = 34
        Me.lblEqtCustAddress.Text = "lblEqtCustAddress"
        '
        'lblEqtExerciseDate
        '
        Me.lblEqtExerciseDate.Location = New System.Drawing.Point(393, 103)
        Me.lblEqtExerciseDate.Name = "lblEqtExerciseDate"
        Me.lblEqtExerciseDate.Size = New System.Drawing.Size(89, 13)
        Me.lblEqtExerciseDate.TabIndex = 33
        Me.lblEqtExerciseDate.Text = "lblEqtExerciseDate"
        '
        'lblEqtParValue
        '
        Me.lblEqtParValue.Location = New System.Drawing.Point(393, 77)
        Me.lblEqtParValue.Name = "lblEqtParValue"
        Me.lblEqtParValue.Size = New System.Drawing.Size(68, 13)
        Me.lblEqtParValue.TabIndex = 31
        Me.lblEqtParValue.Text = "lblEqtParValue"
        '
        'txtEqtParValue
        '
        Me.txtEqtParValue.Location = New System.Drawing.Point(520, 74)
        Me.txtEqtParValue.Name = "txtEqtParValue"
        Me.txtEqtParValue.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtEqtParValue.Properties.Appearance.Options.UseBackColor = True
        Me.txtEqtParValue.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtEqtParValue.Properties.MaxLength = 15
        Me.txtEqtParValue.Size = New System.Drawing.Size(150, 20)
        Me.txtEqtParValue.TabIndex = 10
        ConditionValidationRule48.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule48.ErrorText = "This value is not valid"
        Me.dvpEqtP2.SetValidationRule(Me.txtEqtParValue, ConditionValidationRule48)
        '
        'lblEqtExercisePrice
        '
        Me.lblEqtExercisePrice.Location = New System.Drawing.Point(393, 129)
        Me.lblEqtExercisePrice.Name = "lblEqtExercisePrice"
        Me.lblEqtExercisePrice.Size = New System.Drawing.Size(89, 13)
        Me.lblEqtExercisePrice.TabIndex = 27
        Me.lblEqtExercisePrice.Text = "lblEqtExercisePrice"
        '
        'lblEqtForeignStock
        '
        Me.lblEqtForeignStock.Location = New System.Drawing.Point(393, 51)
        Me.lblEqtForeignStock.Name = "lblEqtForeignStock"
        Me.lblEqtForeignStock.Size = New System.Drawing.Size(88, 13)
        Me.lblEqtForeignStock.TabIndex = 19
        Me.lblEqtForeignStock.Text = "lblEqtForeignStock"
        '
        'lblEqtOtherCode2
        '
        Me.lblEqtOtherCode2.Location = New System.Drawing.Point(393, 181)
        Me.lblEqtOtherCode2.Name = "lblEqtOtherCode2"
        Me.lblEqtOtherCode2.Size = New System.Drawing.Size(85, 13)
        Me.lblEqtOtherCode2.TabIndex = 17
        Me.lblEqtOtherCode2.Text = "lblEqtOtherCode2"
        '
        'txtEqtOC2
        '
        Me.txtEqtOC2.Location = New System.Drawing.Point(520, 178)
        Me.txtEqtOC2.Name = "txtEqtOC2"
        Me.txtEqtOC2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtEqtOC2.Properties.Appearance.Options.UseBackColor = True
        Me.txtEqtOC2.Properties.MaxLength = 15
        Me.txtEqtOC2.Size = New System.Drawing.Size(150, 20)
        Me.txtEqtOC2.TabIndex = 14
        '
        'lblEqtOtherCode1
        '
        Me.lblEqtOtherCode1.Location = New System.Drawing.Point(393, 155)
        Me.lblEqtOtherCode1.Name = "lblEqtOtherCode1"
        Me.lblEqtOtherCode1.Size = New System.Drawing.Size(85, 13)
        Me.lblEqtOtherCode1.TabIndex = 15
        Me.lblEqtOtherCode1.Text = "lblEqtOtherCode1"
        '
        'txtEqtOC1
        '
        Me.txtEqtOC1.Location = New System.Drawing.Point(520, 152)
        Me.txtEqtOC1.Name = "txtEqtOC1"
        Me.txtEqtOC1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtEqtOC1.Properties.Appearance.Options.UseBackColor = True
        Me.txtEqtOC1.Properties.MaxLength = 20
        Me.txtEqtOC1.Size = New System.Drawing.Size(150, 20)
        Me.txtEqtOC1.TabIndex = 13
        '
        'lblEqtStockExchg
        '
        Me.lblEqtStockExchg.Location = New System.Drawing.Point(64, 155)
        Me.lblEqtStockExchg.Name = "lblEqtStockExchg"
        Me.lblEqtStockExchg.Size = New System.Drawing.Size(81, 13)
        Me.lblEqtStockExchg.TabIndex = 13
        Me.lblEqtStockExchg.Text = "lblEqtStockExchg"
        '
        'lblEqtTransactionCall
        '
        Me.lblEqtTransactionCall.Location = New System.Drawing.Point(64, 129)
        Me.lblEqtTransactionCall.Name = "lblEqtTransactionCall"
        Me.lblEqtTransactionCall.Size = New System.Drawing.Size(99, 13)
        Me.lblEqtTransactionCall.TabIndex = 11
        Me.lblEqtTransactionCall.Text = "lblEqtTransactionCall"
        '
        'txtEqtTranCall
        '
        Me.txtEqtTranCall.Location = New System.Drawing.Point(196, 126)
        Me.txtEqtTranCall.Name = "txtEqtTranCall"
        Me.txtEqtTranCall.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtEqtTranCall.Properties.Appearance.Options.UseBackColor = True
        Me.txtEqtTranCall.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtEqtTranCall.Properties.MaxLength = 15
        Me.txtEqtTranCall.Size = New System.Drawing.Size(150, 20)
        Me.txtEqtTranCall.TabIndex = 3
        ConditionValidationRule49.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule49.ErrorText = "This value is not valid"
        Me.dvpEqtP2.SetValidationRule(Me.txtEqtTranCall, ConditionValidationRule49)
        '
        'lblEqtBoard
        '
        Me.lblEqtBoard.Location = New System.Drawing.Point(64, 103)
        Me.lblEqtBoard.Name = "lblEqtBoard"
        Me.lblEqtBoard.Size = New System.Drawing.Size(54, 13)
        Me.lblEqtBoard.TabIndex = 9
        Me.lblEqtBoard.Text = "lblEqtBoard"
        '
        'lblEqtUnitTrust
        '
        Me.lblEqtUnitTrust.Location = New System.Drawing.Point(64, 77)
        Me.lblEqtUnitTrust.Name = "lblEqtUnitTrust"
        Me.lblEqtUnitTrust.Size = New System.Drawing.Size(70, 13)
        Me.lblEqtUnitTrust.TabIndex = 7
        Me.lblEqtUnitTrust.Text = "lblEqtUnitTrust"
        '
        'txtEqtPaidUpCap
        '
        Me.txtEqtPaidUpCap.EditValue = ""
        Me.txtEqtPaidUpCap.Location = New System.Drawing.Point(196, 48)
        Me.txtEqtPaidUpCap.Name = "txtEqtPaidUpCap"
        Me.txtEqtPaidUpCap.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtEqtPaidUpCap.Properties.Appearance.Options.UseBackColor = True
        Me.txtEqtPaidUpCap.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtEqtPaidUpCap.Size = New System.Drawing.Size(150, 20)
        Me.txtEqtPaidUpCap.TabIndex = 0
        ConditionValidationRule50.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule50.ErrorText = "This value is not valid"
        Me.dvpEqtP2.SetValidationRule(Me.txtEqtPaidUpCap, ConditionValidationRule50)
        '
        'lblEqtPaidUpCapital
        '
        Me.lblEqtPaidUpCapital.Location = New System.Drawing.Point(64, 51)
        Me.lblEqtPaidUpCapital.Name = "lblEqtPaidUpCapital"
        Me.lblEqtPaidUpCapital.Size = New System.Drawing.Size(92, 13)
        Me.lblEqtPaidUpCapital.TabIndex = 4
        Me.lblEqtPaidUpCapital.Text = "lblEqtPaidUpCapital"
        '
        'DerMain
        '
        Me.DerMain.Controls.Add(Me.gcDer)
        Me.DerMain.DescriptionText = ""
        Me.DerMain.Name = "DerMain"
        Me.DerMain.Size = New System.Drawing.Size(795, 443)
        Me.DerMain.Text = "DerMainText"
        '
        'gcDer
        '
        Me.gcDer.Controls.Add(Me.cmbDerValMethod)
        Me.gcDer.Controls.Add(Me.lblDevValMethod)
        Me.gcDer.Controls.Add(Me.lblDevComplianceAssetClass)
        Me.gcDer.Controls.Add(Me.CmbDerComplianceAssetClass)
        Me.gcDer.Controls.Add(Me.CmbDerStockCycle)
        Me.gcDer.Controls.Add(Me.lblDerDeclare)
        Me.gcDer.Controls.Add(Me.CmbDerDeclare)
        Me.gcDer.Controls.Add(Me.lblDevIDSource)
        Me.gcDer.Controls.Add(Me.CmbDerIDSource)
        Me.gcDer.Controls.Add(Me.lblDevIssuerCode)
        Me.gcDer.Controls.Add(Me.cmbDerIssuerCode)
        Me.gcDer.Controls.Add(Me.CmbDerExchange)
        Me.gcDer.Controls.Add(Me.CmbDerCountryID)
        Me.gcDer.Controls.Add(Me.CmbDerAccType)
        Me.gcDer.Controls.Add(Me.CmbDerAssetClass)
        Me.gcDer.Controls.Add(Me.calDerRebatableRate)
        Me.gcDer.Controls.Add(Me.lblDevRebatableRate)
        Me.gcDer.Controls.Add(Me.CmbDerRebatableFlag)
        Me.gcDer.Controls.Add(Me.lblDevRebatableFlag)
        Me.gcDer.Controls.Add(Me.CmbDerType)
        Me.gcDer.Controls.Add(Me.CmbDerCurCode)
        Me.gcDer.Controls.Add(Me.CmbDerCPCode)
        Me.gcDer.Controls.Add(Me.lblDevISINCode)
        Me.gcDer.Controls.Add(Me.txtDerISINCode)
        Me.gcDer.Controls.Add(Me.CmbDerIslamicFlag)
        Me.gcDer.Controls.Add(Me.lblDevIslamicFlag)
        Me.gcDer.Controls.Add(Me.lblDevListed)
        Me.gcDer.Controls.Add(Me.CmbDerListedFlag)
        Me.gcDer.Controls.Add(Me.lblDevStockCycle)
        Me.gcDer.Controls.Add(Me.lblDevCountryID)
        Me.gcDer.Controls.Add(Me.lblDevAssetClass)
        Me.gcDer.Controls.Add(Me.lblDevAccountType)
        Me.gcDer.Controls.Add(Me.lblDevExchange)
        Me.gcDer.Controls.Add(Me.lblDevType)
        Me.gcDer.Controls.Add(Me.lblDevStockCurrency)
        Me.gcDer.Controls.Add(Me.lblDevCounterPartyCode)
        Me.gcDer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcDer.Location = New System.Drawing.Point(0, 0)
        Me.gcDer.Name = "gcDer"
        Me.gcDer.Size = New System.Drawing.Size(795, 443)
        Me.gcDer.TabIndex = 0
        Me.gcDer.Text = "gcDer"
        '
        'cmbDerValMethod
        '
        Me.cmbDerValMethod.Location = New System.Drawing.Point(561, 149)
        Me.cmbDerValMethod.Name = "cmbDerValMethod"
        Me.cmbDerValMethod.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbDerValMethod.Properties.Appearance.Options.UseBackColor = True
        Me.cmbDerValMethod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cmbDerValMethod.Properties.DropDownRows = 8
        Me.cmbDerValMethod.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbDerValMethod.Properties.HotTrackItems = False
        Me.cmbDerValMethod.Properties.NullText = ""
        Me.cmbDerValMethod.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbDerValMethod.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbDerValMethod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbDerValMethod.Size = New System.Drawing.Size(150, 20)
        Me.cmbDerValMethod.TabIndex = 18
        ConditionValidationRule51.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule51.ErrorText = "This value is not valid"
        Me.dvpDerMain.SetValidationRule(Me.cmbDerValMethod, ConditionValidationRule51)
        '
        'lblDevValMethod
        '
        Me.lblDevValMethod.Location = New System.Drawing.Point(447, 151)
        Me.lblDevValMethod.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblDevValMethod.Name = "lblDevValMethod"
        Me.lblDevValMethod.Size = New System.Drawing.Size(79, 13)
        Me.lblDevValMethod.TabIndex = 43
        Me.lblDevValMethod.Text = "lblDevValMethod"
        '
        'lblDevComplianceAssetClass
        '
        Me.lblDevComplianceAssetClass.Location = New System.Drawing.Point(77, 97)
        Me.lblDevComplianceAssetClass.Name = "lblDevComplianceAssetClass"
        Me.lblDevComplianceAssetClass.Size = New System.Drawing.Size(135, 13)
        Me.lblDevComplianceAssetClass.TabIndex = 41
        Me.lblDevComplianceAssetClass.Text = "lblDevComplianceAssetClass"
        '
        'CmbDerComplianceAssetClass
        '
        Me.CmbDerComplianceAssetClass.Location = New System.Drawing.Point(232, 94)
        Me.CmbDerComplianceAssetClass.Name = "CmbDerComplianceAssetClass"
        Me.CmbDerComplianceAssetClass.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbDerComplianceAssetClass.Properties.Appearance.Options.UseBackColor = True
        Me.CmbDerComplianceAssetClass.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CmbDerComplianceAssetClass.Properties.DropDownRows = 8
        Me.CmbDerComplianceAssetClass.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbDerComplianceAssetClass.Properties.HotTrackItems = False
        Me.CmbDerComplianceAssetClass.Properties.NullText = ""
        Me.CmbDerComplianceAssetClass.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbDerComplianceAssetClass.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbDerComplianceAssetClass.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbDerComplianceAssetClass.Size = New System.Drawing.Size(150, 20)
        Me.CmbDerComplianceAssetClass.TabIndex = 3
        ConditionValidationRule52.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule52.ErrorText = "This value is not valid"
        Me.dvpDerMain.SetValidationRule(Me.CmbDerComplianceAssetClass, ConditionValidationRule52)
        '
        'CmbDerStockCycle
        '
        Me.CmbDerStockCycle.Location = New System.Drawing.Point(232, 250)
        Me.CmbDerStockCycle.Name = "CmbDerStockCycle"
        Me.CmbDerStockCycle.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbDerStockCycle.Properties.Appearance.Options.UseBackColor = True
        Me.CmbDerStockCycle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbDerStockCycle.Properties.DropDownRows = 8
        Me.CmbDerStockCycle.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbDerStockCycle.Properties.HotTrackItems = False
        Me.CmbDerStockCycle.Properties.NullText = ""
        Me.CmbDerStockCycle.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbDerStockCycle.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbDerStockCycle.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbDerStockCycle.Size = New System.Drawing.Size(150, 20)
        Me.CmbDerStockCycle.TabIndex = 9
        ConditionValidationRule53.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule53.ErrorText = "This value is not valid"
        Me.dvpDerMain.SetValidationRule(Me.CmbDerStockCycle, ConditionValidationRule53)
        '
        'lblDerDeclare
        '
        Me.lblDerDeclare.Location = New System.Drawing.Point(447, 45)
        Me.lblDerDeclare.Name = "lblDerDeclare"
        Me.lblDerDeclare.Size = New System.Drawing.Size(63, 13)
        Me.lblDerDeclare.TabIndex = 39
        Me.lblDerDeclare.Text = "lblDerDeclare"
        '
        'CmbDerDeclare
        '
        Me.CmbDerDeclare.Location = New System.Drawing.Point(561, 42)
        Me.CmbDerDeclare.Name = "CmbDerDeclare"
        Me.CmbDerDeclare.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbDerDeclare.Properties.Appearance.Options.UseBackColor = True
        Me.CmbDerDeclare.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbDerDeclare.Size = New System.Drawing.Size(125, 20)
        Me.CmbDerDeclare.TabIndex = 14
        '
        'lblDevIDSource
        '
        Me.lblDevIDSource.Location = New System.Drawing.Point(447, 97)
        Me.lblDevIDSource.Name = "lblDevIDSource"
        Me.lblDevIDSource.Size = New System.Drawing.Size(73, 13)
        Me.lblDevIDSource.TabIndex = 37
        Me.lblDevIDSource.Text = "lblDevIDSource"
        '
        'CmbDerIDSource
        '
        Me.CmbDerIDSource.Location = New System.Drawing.Point(561, 94)
        Me.CmbDerIDSource.Name = "CmbDerIDSource"
        Me.CmbDerIDSource.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbDerIDSource.Properties.Appearance.Options.UseBackColor = True
        Me.CmbDerIDSource.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbDerIDSource.Properties.DropDownRows = 8
        Me.CmbDerIDSource.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbDerIDSource.Properties.HotTrackItems = False
        Me.CmbDerIDSource.Properties.NullText = ""
        Me.CmbDerIDSource.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbDerIDSource.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbDerIDSource.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbDerIDSource.Size = New System.Drawing.Size(150, 20)
        Me.CmbDerIDSource.TabIndex = 16
        ConditionValidationRule54.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule54.ErrorText = "This value is not valid"
        Me.dvpDerMain.SetValidationRule(Me.CmbDerIDSource, ConditionValidationRule54)
        '
        'lblDevIssuerCode
        '
        Me.lblDevIssuerCode.Location = New System.Drawing.Point(447, 71)
        Me.lblDevIssuerCode.Name = "lblDevIssuerCode"
        Me.lblDevIssuerCode.Size = New System.Drawing.Size(84, 13)
        Me.lblDevIssuerCode.TabIndex = 35
        Me.lblDevIssuerCode.Text = "lblDevIssuerCode"
        '
        'cmbDerIssuerCode
        '
        Me.cmbDerIssuerCode.Location = New System.Drawing.Point(561, 68)
        Me.cmbDerIssuerCode.Name = "cmbDerIssuerCode"
        Me.cmbDerIssuerCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbDerIssuerCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbDerIssuerCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cmbDerIssuerCode.Properties.DropDownRows = 8
        Me.cmbDerIssuerCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbDerIssuerCode.Properties.HotTrackItems = False
        Me.cmbDerIssuerCode.Properties.NullText = ""
        Me.cmbDerIssuerCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbDerIssuerCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbDerIssuerCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbDerIssuerCode.Size = New System.Drawing.Size(150, 20)
        Me.cmbDerIssuerCode.TabIndex = 15
        ConditionValidationRule55.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule55.ErrorText = "This value is not valid"
        Me.dvpDerMain.SetValidationRule(Me.cmbDerIssuerCode, ConditionValidationRule55)
        '
        'CmbDerExchange
        '
        Me.CmbDerExchange.Location = New System.Drawing.Point(232, 198)
        Me.CmbDerExchange.Name = "CmbDerExchange"
        Me.CmbDerExchange.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbDerExchange.Properties.Appearance.Options.UseBackColor = True
        Me.CmbDerExchange.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CmbDerExchange.Properties.DropDownRows = 8
        Me.CmbDerExchange.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbDerExchange.Properties.HotTrackItems = False
        Me.CmbDerExchange.Properties.NullText = ""
        Me.CmbDerExchange.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbDerExchange.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbDerExchange.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbDerExchange.Size = New System.Drawing.Size(150, 20)
        Me.CmbDerExchange.TabIndex = 7
        ConditionValidationRule56.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule56.ErrorText = "This value is not valid"
        Me.dvpDerMain.SetValidationRule(Me.CmbDerExchange, ConditionValidationRule56)
        '
        'CmbDerCountryID
        '
        Me.CmbDerCountryID.Location = New System.Drawing.Point(232, 146)
        Me.CmbDerCountryID.Name = "CmbDerCountryID"
        Me.CmbDerCountryID.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbDerCountryID.Properties.Appearance.Options.UseBackColor = True
        Me.CmbDerCountryID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CmbDerCountryID.Properties.DropDownRows = 8
        Me.CmbDerCountryID.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbDerCountryID.Properties.HotTrackItems = False
        Me.CmbDerCountryID.Properties.NullText = ""
        Me.CmbDerCountryID.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbDerCountryID.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbDerCountryID.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbDerCountryID.Size = New System.Drawing.Size(150, 20)
        Me.CmbDerCountryID.TabIndex = 5
        ConditionValidationRule57.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule57.ErrorText = "This value is not valid"
        Me.dvpDerMain.SetValidationRule(Me.CmbDerCountryID, ConditionValidationRule57)
        '
        'CmbDerAccType
        '
        Me.CmbDerAccType.Location = New System.Drawing.Point(232, 120)
        Me.CmbDerAccType.Name = "CmbDerAccType"
        Me.CmbDerAccType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbDerAccType.Properties.Appearance.Options.UseBackColor = True
        Me.CmbDerAccType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CmbDerAccType.Properties.DropDownRows = 8
        Me.CmbDerAccType.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbDerAccType.Properties.HotTrackItems = False
        Me.CmbDerAccType.Properties.NullText = ""
        Me.CmbDerAccType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbDerAccType.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbDerAccType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbDerAccType.Size = New System.Drawing.Size(150, 20)
        Me.CmbDerAccType.TabIndex = 4
        ConditionValidationRule58.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule58.ErrorText = "This value is not valid"
        Me.dvpDerMain.SetValidationRule(Me.CmbDerAccType, ConditionValidationRule58)
        '
        'CmbDerAssetClass
        '
        Me.CmbDerAssetClass.Location = New System.Drawing.Point(232, 68)
        Me.CmbDerAssetClass.Name = "CmbDerAssetClass"
        Me.CmbDerAssetClass.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbDerAssetClass.Properties.Appearance.Options.UseBackColor = True
        Me.CmbDerAssetClass.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CmbDerAssetClass.Properties.DropDownRows = 8
        Me.CmbDerAssetClass.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbDerAssetClass.Properties.HotTrackItems = False
        Me.CmbDerAssetClass.Properties.NullText = ""
        Me.CmbDerAssetClass.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbDerAssetClass.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbDerAssetClass.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
    End Sub

End Class
