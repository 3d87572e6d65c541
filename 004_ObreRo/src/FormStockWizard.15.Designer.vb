Partial Class FormStockWizard
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormStockWizard))
        Dim ConditionValidationRule8 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule9 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule10 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule11 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule12 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule13 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ConditionValidationRule14 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        '
        'txtLNStockDesc
        '
        Me.txtLNStockDesc.Name = "txtLNStockDesc"
        Me.txtLNStockDesc.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtLNStockDesc.Properties.Appearance.Options.UseBackColor = True
        Me.txtLNStockDesc.Size = New System.Drawing.Size(536, 20)
        Me.txtLNStockDesc.TabIndex = 2
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.dvpLinkedNote.SetValidationRule(Me.txtLNStockDesc, ConditionValidationRule8)
        '
        'txtLNStockName
        '
        Me.txtLNStockName.Location = New System.Drawing.Point(186, 77)
        Me.txtLNStockName.Name = "txtLNStockName"
        Me.txtLNStockName.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtLNStockName.Properties.Appearance.Options.UseBackColor = True
        Me.txtLNStockName.Properties.MaxLength = 50
        Me.txtLNStockName.Size = New System.Drawing.Size(536, 20)
        Me.txtLNStockName.TabIndex = 1
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.dvpLinkedNote.SetValidationRule(Me.txtLNStockName, ConditionValidationRule9)
        '
        'LabelControl36
        '
        Me.LabelControl36.Location = New System.Drawing.Point(248, 58)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl36.TabIndex = 8
        Me.LabelControl36.Text = "*"
        '
        'txtLNType
        '
        Me.txtLNType.Location = New System.Drawing.Point(186, 52)
        Me.txtLNType.Name = "txtLNType"
        Me.txtLNType.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtLNType.Properties.Appearance.Options.UseBackColor = True
        Me.txtLNType.Properties.ReadOnly = True
        Me.txtLNType.Size = New System.Drawing.Size(58, 20)
        Me.txtLNType.TabIndex = 21456
        '
        'lblLNStockCode
        '
        Me.lblLNStockCode.Location = New System.Drawing.Point(61, 55)
        Me.lblLNStockCode.Name = "lblLNStockCode"
        Me.lblLNStockCode.Size = New System.Drawing.Size(73, 13)
        Me.lblLNStockCode.TabIndex = 2
        Me.lblLNStockCode.Text = "lblLNStockCode"
        '
        'cmbLNType
        '
        Me.cmbLNType.Location = New System.Drawing.Point(186, 27)
        Me.cmbLNType.Name = "cmbLNType"
        Me.cmbLNType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbLNType.Properties.Appearance.Options.UseBackColor = True
        Me.cmbLNType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLNType.Size = New System.Drawing.Size(100, 20)
        Me.cmbLNType.TabIndex = 0
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule10.ErrorText = "This value is not valid"
        Me.dvpLinkedNote.SetValidationRule(Me.cmbLNType, ConditionValidationRule10)
        '
        'lblLNType
        '
        Me.lblLNType.Location = New System.Drawing.Point(61, 30)
        Me.lblLNType.Name = "lblLNType"
        Me.lblLNType.Size = New System.Drawing.Size(46, 13)
        Me.lblLNType.TabIndex = 0
        Me.lblLNType.Text = "lblLNType"
        '
        'BondP4
        '
        Me.BondP4.Controls.Add(Me.gcAgency)
        Me.BondP4.Controls.Add(Me.gcBondPG4)
        Me.BondP4.DescriptionText = ""
        Me.BondP4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BondP4.Name = "BondP4"
        Me.BondP4.Size = New System.Drawing.Size(795, 443)
        Me.BondP4.Text = "BondP4Text"
        '
        'gcAgency
        '
        Me.gcAgency.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAgency.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gcAgency.Location = New System.Drawing.Point(0, 148)
        Me.gcAgency.MainView = Me.gvAgency
        Me.gcAgency.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gcAgency.Name = "gcAgency"
        Me.gcAgency.Size = New System.Drawing.Size(795, 295)
        Me.gcAgency.TabIndex = 66
        Me.gcAgency.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAgency})
        '
        'gvAgency
        '
        Me.gvAgency.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.qStockCode, Me.Agency, Me.qRank, Me.Rating})
        Me.gvAgency.GridControl = Me.gcAgency
        Me.gvAgency.Name = "gvAgency"
        Me.gvAgency.OptionsCustomization.AllowSort = False
        Me.gvAgency.OptionsView.ShowGroupPanel = False
        '
        'qStockCode
        '
        Me.qStockCode.Caption = "Stock Code"
        Me.qStockCode.FieldName = "qStockCode"
        Me.qStockCode.Name = "qStockCode"
        Me.qStockCode.OptionsColumn.AllowEdit = False
        Me.qStockCode.Visible = True
        Me.qStockCode.VisibleIndex = 0
        '
        'Agency
        '
        Me.Agency.Caption = "Agency"
        Me.Agency.FieldName = "Agency"
        Me.Agency.Name = "Agency"
        Me.Agency.OptionsColumn.AllowEdit = False
        Me.Agency.Visible = True
        Me.Agency.VisibleIndex = 1
        '
        'qRank
        '
        Me.qRank.Caption = "Rank"
        Me.qRank.FieldName = "qRank"
        Me.qRank.Name = "qRank"
        Me.qRank.Visible = True
        Me.qRank.VisibleIndex = 2
        '
        'Rating
        '
        Me.Rating.Caption = "Rating"
        Me.Rating.FieldName = "Rating"
        Me.Rating.Name = "Rating"
        Me.Rating.OptionsColumn.AllowEdit = False
        Me.Rating.Visible = True
        Me.Rating.VisibleIndex = 3
        '
        'gcBondPG4
        '
        Me.gcBondPG4.Controls.Add(Me.lblCollateralType)
        Me.gcBondPG4.Controls.Add(Me.CmbCollateralType)
        Me.gcBondPG4.Controls.Add(Me.lblECLStage)
        Me.gcBondPG4.Controls.Add(Me.CmbECLStage)
        Me.gcBondPG4.Controls.Add(Me.lblStECLRating)
        Me.gcBondPG4.Controls.Add(Me.CmbStECLRating)
        Me.gcBondPG4.Controls.Add(Me.BtnBNDRefresh)
        Me.gcBondPG4.Controls.Add(Me.CmbBndRatingAgency)
        Me.gcBondPG4.Controls.Add(Me.lblBndRatingAgency)
        Me.gcBondPG4.Dock = System.Windows.Forms.DockStyle.Top
        Me.gcBondPG4.Location = New System.Drawing.Point(0, 0)
        Me.gcBondPG4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gcBondPG4.Name = "gcBondPG4"
        Me.gcBondPG4.Size = New System.Drawing.Size(795, 148)
        Me.gcBondPG4.TabIndex = 66
        Me.gcBondPG4.Text = "gcBondPG4"
        '
        'lblCollateralType
        '
        Me.lblCollateralType.Location = New System.Drawing.Point(57, 114)
        Me.lblCollateralType.Name = "lblCollateralType"
        Me.lblCollateralType.Size = New System.Drawing.Size(79, 13)
        Me.lblCollateralType.TabIndex = 73
        Me.lblCollateralType.Text = "lblCollateralType"
        '
        'CmbCollateralType
        '
        Me.CmbCollateralType.Location = New System.Drawing.Point(219, 110)
        Me.CmbCollateralType.Name = "CmbCollateralType"
        Me.CmbCollateralType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCollateralType.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCollateralType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbCollateralType.Properties.DropDownRows = 8
        Me.CmbCollateralType.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbCollateralType.Properties.HotTrackItems = False
        Me.CmbCollateralType.Properties.NullText = ""
        Me.CmbCollateralType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbCollateralType.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbCollateralType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCollateralType.Size = New System.Drawing.Size(150, 20)
        Me.CmbCollateralType.TabIndex = 72
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule11.ErrorText = "This value is not valid"
        Me.dvpBndP4.SetValidationRule(Me.CmbCollateralType, ConditionValidationRule11)
        '
        'lblECLStage
        '
        Me.lblECLStage.Location = New System.Drawing.Point(57, 91)
        Me.lblECLStage.Name = "lblECLStage"
        Me.lblECLStage.Size = New System.Drawing.Size(56, 13)
        Me.lblECLStage.TabIndex = 71
        Me.lblECLStage.Text = "lblECLStage"
        '
        'CmbECLStage
        '
        Me.CmbECLStage.Location = New System.Drawing.Point(219, 84)
        Me.CmbECLStage.Name = "CmbECLStage"
        Me.CmbECLStage.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbECLStage.Properties.Appearance.Options.UseBackColor = True
        Me.CmbECLStage.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbECLStage.Properties.DropDownRows = 3
        Me.CmbECLStage.Size = New System.Drawing.Size(150, 20)
        Me.CmbECLStage.TabIndex = 66
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "This value is not valid"
        Me.dvpBndP4.SetValidationRule(Me.CmbECLStage, ConditionValidationRule12)
        '
        'lblStECLRating
        '
        Me.lblStECLRating.Location = New System.Drawing.Point(57, 62)
        Me.lblStECLRating.Name = "lblStECLRating"
        Me.lblStECLRating.Size = New System.Drawing.Size(69, 13)
        Me.lblStECLRating.TabIndex = 69
        Me.lblStECLRating.Text = "lblStECLRating"
        '
        'CmbStECLRating
        '
        Me.CmbStECLRating.Location = New System.Drawing.Point(219, 58)
        Me.CmbStECLRating.Name = "CmbStECLRating"
        Me.CmbStECLRating.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbStECLRating.Properties.Appearance.Options.UseBackColor = True
        Me.CmbStECLRating.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbStECLRating.Properties.DropDownRows = 8
        Me.CmbStECLRating.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbStECLRating.Properties.HotTrackItems = False
        Me.CmbStECLRating.Properties.NullText = ""
        Me.CmbStECLRating.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbStECLRating.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbStECLRating.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbStECLRating.Size = New System.Drawing.Size(150, 20)
        Me.CmbStECLRating.TabIndex = 65
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule13.ErrorText = "This value is not valid"
        Me.dvpBndP4.SetValidationRule(Me.CmbStECLRating, ConditionValidationRule13)
        '
        'BtnBNDRefresh
        '
        Me.BtnBNDRefresh.ImageOptions.Image = CType(resources.GetObject("BtnBNDRefresh.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnBNDRefresh.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnBNDRefresh.Location = New System.Drawing.Point(645, 35)
        Me.BtnBNDRefresh.Name = "BtnBNDRefresh"
        Me.BtnBNDRefresh.Size = New System.Drawing.Size(81, 60)
        ToolTipTitleItem1.Text = "Search" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Click To Search and List Price Data By Selected Date Range."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.BtnBNDRefresh.SuperTip = SuperToolTip1
        Me.BtnBNDRefresh.TabIndex = 67
        Me.BtnBNDRefresh.Text = "Refresh"
        '
        'CmbBndRatingAgency
        '
        Me.CmbBndRatingAgency.Location = New System.Drawing.Point(219, 32)
        Me.CmbBndRatingAgency.Name = "CmbBndRatingAgency"
        Me.CmbBndRatingAgency.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbBndRatingAgency.Properties.Appearance.Options.UseBackColor = True
        Me.CmbBndRatingAgency.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.CmbBndRatingAgency.Properties.DropDownRows = 8
        Me.CmbBndRatingAgency.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbBndRatingAgency.Properties.HotTrackItems = False
        Me.CmbBndRatingAgency.Properties.NullText = ""
        Me.CmbBndRatingAgency.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbBndRatingAgency.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbBndRatingAgency.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbBndRatingAgency.Size = New System.Drawing.Size(150, 20)
        Me.CmbBndRatingAgency.TabIndex = 64
        ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule14.ErrorText = "This value is not valid"
        Me.dvpBndP4.SetValidationRule(Me.CmbBndRatingAgency, ConditionValidationRule14)
        '
        'lblBndRatingAgency
        '
        Me.lblBndRatingAgency.Location = New System.Drawing.Point(57, 34)
        Me.lblBndRatingAgency.Name = "lblBndRatingAgency"
        Me.lblBndRatingAgency.Size = New System.Drawing.Size(95, 13)
        Me.lblBndRatingAgency.TabIndex = 65
        Me.lblBndRatingAgency.Text = "lblBndRatingAgency"
        '
        'dvpBndP2
        '
        Me.dvpBndP2.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'dvpMain
        '
        Me.dvpMain.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'dvpBndMain
        '
        Me.dvpBndMain.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'dvpDerMain
        '
        Me.dvpDerMain.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'dvpSecTypeNew
        '
        Me.dvpSecTypeNew.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'dvpEqtP2
        '
        Me.dvpEqtP2.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'dvpCash
        '
        Me.dvpCash.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'dvpEqtMain
        '
        Me.dvpEqtMain.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'dvpDuplicate
        '
        Me.dvpDuplicate.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'dvpProperty
        '
        Me.dvpProperty.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'FormStockWizard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(827, 586)
        Me.Controls.Add(Me.Wizard)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("FormStockWizard.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FormStockWizard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormStockWizard"
        Me.SecurityType.ResumeLayout(False)
        CType(Me.GrpSelection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpSelection.ResumeLayout(False)
        Me.GrpSelection.PerformLayout()
        CType(Me.RadioGrpMode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbStockCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrpStep1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpStep1.ResumeLayout(False)
        CType(Me.RadioGrpStep1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Wizard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Wizard.ResumeLayout(False)
        Me.CompletionWizardPage1.ResumeLayout(False)
        CType(Me.chkLimitWiz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVetoWiz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRptAttWiz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EquityMainPage.ResumeLayout(False)
        CType(Me.gcEquityMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcEquityMain.ResumeLayout(False)
        Me.gcEquityMain.PerformLayout()
        CType(Me.CmbEqtComplianceAssetClass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEqtStockCycle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtEqtIssuedSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEqtDecla.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEqtIDSource.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEqtLowerCostMV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEqtRebatableFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calEqtRebatableRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEqtCountryID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEqtCurCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEqtAssetClass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEqtAccType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEqtIntSector.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEqtKLSESector.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEqtIssuerCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEqtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEqtStockName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEqtStockCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEqtIslamicFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEqtListedTrade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEqtISINCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CashMainPage.ResumeLayout(False)
        CType(Me.gcCashMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcCashMain.ResumeLayout(False)
        Me.gcCashMain.PerformLayout()
        CType(Me.cmbCshValMethod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCshComplianceAssetClass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCshStockCycle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWithHoldingTax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCshDecla.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCshIDSource.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calCshRebatableRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCshRebatableFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCshCountryID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCshAssetClass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCshAccType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCshCP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCshCurCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCshType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCshListedTrade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCshBasis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCshFBank.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCshIslamic.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCshISINCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCshType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCshCurCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCshCPCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCshDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCshStockName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BondMainPage.ResumeLayout(False)
        CType(Me.gcBondMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcBondMain.ResumeLayout(False)
        Me.gcBondMain.PerformLayout()
        CType(Me.txtLocalStockCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBndFacilityCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBndComplianceAssetClass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtBndIssuedSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBndDeclare.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBndIDSource.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calBndRebatableRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBndRebatableFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBndCountryID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBndAssetClass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBndCurCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBndIntSector.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBndKLSESector.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBndAccType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBndIssuerCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBndIslamicFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBndListedTrade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBndISINCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBndDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBndStockName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBndStockCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BondP2.ResumeLayout(False)
        CType(Me.gcBondP2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcBondP2.ResumeLayout(False)
        Me.gcBondP2.PerformLayout()
        CType(Me.CmbBndValMethod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEffectiveMaturity.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEffectiveMaturity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBndStockCycle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtpBNDIssueDt.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtpBNDIssueDt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBndTrustee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBndCustodian.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBndBondType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBndSecuredFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBndForeignStock.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBndSpecVal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBndExcelBasis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBndHolidayBasis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBndCallableDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBndCallableDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBndMaturityDateNCD.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBndMaturityDateNCD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBndNCD.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBndNCD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBndLCD.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBndLCD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBndMaturityDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBndMaturityDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBndCustodianAdd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBndNCDAdjustment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBndCreditScore.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBndLCDAdjustment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBndCoupon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBndFrequency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EquityP2.ResumeLayout(False)
        CType(Me.gcEquityP2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcEquityP2.ResumeLayout(False)
        Me.gcEquityP2.PerformLayout()
        CType(Me.cmbEqtValMethod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtEqtLotRoundingOverwrite.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calEqtExePrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEqtCusAddDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEqtStockType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEqtStockExchange.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEqtBoard.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEqtMaturityDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEqtMaturityDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEqtForeignStock.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEqtExeDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEqtExeDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEqtUnitTrust.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEqtParValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEqtOC2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEqtOC1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEqtTranCall.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEqtPaidUpCap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DerMain.ResumeLayout(False)
        CType(Me.gcDer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcDer.ResumeLayout(False)
        Me.gcDer.PerformLayout()
        CType(Me.cmbDerValMethod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbDerComplianceAssetClass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbDerStockCycle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbDerDeclare.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbDerIDSource.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDerIssuerCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbDerExchange.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbDerCountryID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbDerAccType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbDerAssetClass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calDerRebatableRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbDerRebatableFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbDerType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbDerCurCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbDerCPCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDerISINCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbDerIslamicFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbDerListedFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DerP2.ResumeLayout(False)
        CType(Me.gcDerP2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcDerP2.ResumeLayout(False)
        Me.gcDerP2.PerformLayout()
        CType(Me.CalcMultiplier.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkAutoGenStockCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDerDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDerStockName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDerStockCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TABType.ResumeLayout(False)
        Me.TPDCF.ResumeLayout(False)
        CType(Me.gcCurrFwd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcCurrFwd.ResumeLayout(False)
        CType(Me.CmbDerCFFloatCurr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbDerCFFixCurr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPDFA.ResumeLayout(False)
        CType(Me.GrpDF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpDF.ResumeLayout(False)
        Me.GrpDF.PerformLayout()
        CType(Me.cmbDerMultipleContract.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDerFAMaturityDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDerFAMaturityDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcDerMaxContractLimit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calDerSMDPaid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcDerFAStrikePrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calDerBMDPaid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calDerClearingFee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calDerSpreadDeposit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPDOP.ResumeLayout(False)
        CType(Me.GrpOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpOption.ResumeLayout(False)
        Me.GrpOption.PerformLayout()
        CType(Me.dtpDerOPMaturityDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDerOPMaturityDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbDerOptPC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcDerOPStrikePrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbDerOptAE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPDRS.ResumeLayout(False)
        CType(Me.GrpRS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpRS.ResumeLayout(False)
        Me.GrpRS.PerformLayout()
        CType(Me.cmbDerRSBasis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDerRSFloatCurr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDerRSFixCurr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioDerRSRateIndex.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcDerRSFrecuency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDerRSLCD.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDerRSLCD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDerRSNCD.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDerRSNCD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPDLN.ResumeLayout(False)
        CType(Me.GrpDL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpDL.ResumeLayout(False)
        Me.GrpDL.PerformLayout()
        CType(Me.txtDerLinkedAsset.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calDerLNInterestRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDerLNLCD.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDerLNLCD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDerLNNCD.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDerLNNCD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPDCI.ResumeLayout(False)
        CType(Me.GrpDCI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpDCI.ResumeLayout(False)
        Me.GrpDCI.PerformLayout()
        CType(Me.cmbDerDCICurrPair.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDerDCIBasis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDerDCICshCp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDerDCIAltCurr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDerDCIBaseCurr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ForexMain.ResumeLayout(False)
        CType(Me.gcFrxMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcFrxMain.ResumeLayout(False)
        Me.gcFrxMain.PerformLayout()
        CType(Me.cmbFrxValMethod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFrxComplianceAssetClass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFrxStockCycle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFrxCPCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFrxCshCP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFrxWithHoldingTax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFrxDecla.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFrxIDSource.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcFrxRebateRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFrxRebatableFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFrxCountryID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFrxAssetClass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFrxAccType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFrxCshCP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFrxCurr1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFrxCurr2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFrxListedTrade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFrxBasis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFrxFBank.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFrxIslamic.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFrxISINCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFrxCurr2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFrxCurr1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFrxID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFrxDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFrxStockName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ForwardMain.ResumeLayout(False)
        CType(Me.gcFwdMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcFwdMain.ResumeLayout(False)
        Me.gcFwdMain.PerformLayout()
        CType(Me.cmbFwdValMethod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFwdComplianceAssetClass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFwdStockCycle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFwdCurrPair.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcFwdMultiplier.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFwdCP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFwdSettleCurr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFwdHedgeCurr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFwdID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFwdHedgeCurr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFwdSettleCurr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFwdStockDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFwdStockName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFwdDeclare.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFwdIDSource.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFwdIssuerCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFwdExchange.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFwdCountryID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFwdAccType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFwdAssetClass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcFwdRebateRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFwdRebatableFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFwdStockCurr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFwdCPCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFwdISINCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFwdIslamicFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFwdListed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageDuplicate.ResumeLayout(False)
        CType(Me.gcDupNew, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcDupNew.ResumeLayout(False)
        Me.gcDupNew.PerformLayout()
        CType(Me.pcDupNewCshCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pcDupNewCshCode.ResumeLayout(False)
        Me.pcDupNewCshCode.PerformLayout()
        CType(Me.cmbDupNewCshType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDupNewCshCurr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDupNewCshCP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtDupNewDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtDupNewName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtDupNewCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcDupOrigin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcDupOrigin.ResumeLayout(False)
        Me.gcDupOrigin.PerformLayout()
        CType(Me.TxtDupOriDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtDupOriName.Properties, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
