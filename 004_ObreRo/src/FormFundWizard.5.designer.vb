Partial Class FormFundWizard
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormFundWizard))
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule17 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule18 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule19 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule20 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule21 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule22 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule23 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_2.SetValidationRule(Me.CmbIslamicFund, ConditionValidationRule2)
        Me.CmbStampDutyFlag.Location = New System.Drawing.Point(548, 46)
        Me.CmbStampDutyFlag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbStampDutyFlag.Name = "CmbStampDutyFlag"
        Me.CmbStampDutyFlag.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbStampDutyFlag.Properties.Appearance.Options.UseBackColor = True
        Me.CmbStampDutyFlag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbStampDutyFlag.Properties.Items.AddRange(New Object() {"False", "True"})
        Me.CmbStampDutyFlag.Size = New System.Drawing.Size(175, 22)
        Me.CmbStampDutyFlag.TabIndex = 136
        ConditionValidationRule17.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule17.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_2.SetValidationRule(Me.CmbStampDutyFlag, ConditionValidationRule17)
        Me.txtFundPaidUpCapital.Location = New System.Drawing.Point(548, 14)
        Me.txtFundPaidUpCapital.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFundPaidUpCapital.Name = "txtFundPaidUpCapital"
        Me.txtFundPaidUpCapital.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtFundPaidUpCapital.Properties.Appearance.Options.UseBackColor = True
        Me.txtFundPaidUpCapital.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtFundPaidUpCapital.Properties.MaxLength = 15
        Me.txtFundPaidUpCapital.Size = New System.Drawing.Size(175, 22)
        Me.txtFundPaidUpCapital.TabIndex = 135
        ConditionValidationRule18.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule18.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_2.SetValidationRule(Me.txtFundPaidUpCapital, ConditionValidationRule18)
        Me.dtFinanceYearStart.EditValue = Nothing
        Me.dtFinanceYearStart.Location = New System.Drawing.Point(177, 142)
        Me.dtFinanceYearStart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dtFinanceYearStart.Name = "dtFinanceYearStart"
        Me.dtFinanceYearStart.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtFinanceYearStart.Properties.Appearance.Options.UseBackColor = True
        Me.dtFinanceYearStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinanceYearStart.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtFinanceYearStart.Size = New System.Drawing.Size(146, 22)
        Me.dtFinanceYearStart.TabIndex = 134
        ConditionValidationRule19.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule19.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_2.SetValidationRule(Me.dtFinanceYearStart, ConditionValidationRule19)
        Me.CmbFXSource.Location = New System.Drawing.Point(177, 110)
        Me.CmbFXSource.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbFXSource.Name = "CmbFXSource"
        Me.CmbFXSource.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbFXSource.Properties.Appearance.Options.UseBackColor = True
        Me.CmbFXSource.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbFXSource.Properties.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.CmbFXSource.Size = New System.Drawing.Size(175, 22)
        Me.CmbFXSource.TabIndex = 133
        ConditionValidationRule20.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule20.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_2.SetValidationRule(Me.CmbFXSource, ConditionValidationRule20)
        Me.CmbEQTSource.Location = New System.Drawing.Point(177, 46)
        Me.CmbEQTSource.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbEQTSource.Name = "CmbEQTSource"
        Me.CmbEQTSource.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEQTSource.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEQTSource.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbEQTSource.Properties.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.CmbEQTSource.Size = New System.Drawing.Size(175, 22)
        Me.CmbEQTSource.TabIndex = 131
        ConditionValidationRule21.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule21.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_2.SetValidationRule(Me.CmbEQTSource, ConditionValidationRule21)
        Me.CmbBNDSource.Location = New System.Drawing.Point(177, 14)
        Me.CmbBNDSource.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbBNDSource.Name = "CmbBNDSource"
        Me.CmbBNDSource.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbBNDSource.Properties.Appearance.Options.UseBackColor = True
        Me.CmbBNDSource.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbBNDSource.Properties.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.CmbBNDSource.Size = New System.Drawing.Size(175, 22)
        Me.CmbBNDSource.TabIndex = 130
        ConditionValidationRule22.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule22.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_2.SetValidationRule(Me.CmbBNDSource, ConditionValidationRule22)
        Me.LblValuationMethod.AutoSize = True
        Me.LblValuationMethod.BackColor = System.Drawing.Color.Transparent
        Me.LblValuationMethod.Location = New System.Drawing.Point(384, 145)
        Me.LblValuationMethod.Name = "LblValuationMethod"
        Me.LblValuationMethod.Size = New System.Drawing.Size(126, 17)
        Me.LblValuationMethod.TabIndex = 147
        Me.LblValuationMethod.Text = "LblValuationMethod"
        Me.LblIslamicFund.AutoSize = True
        Me.LblIslamicFund.BackColor = System.Drawing.Color.Transparent
        Me.LblIslamicFund.Location = New System.Drawing.Point(384, 81)
        Me.LblIslamicFund.Name = "LblIslamicFund"
        Me.LblIslamicFund.Size = New System.Drawing.Size(96, 17)
        Me.LblIslamicFund.TabIndex = 145
        Me.LblIslamicFund.Text = "LblIslamicFund"
        Me.LblSDExempted.AutoSize = True
        Me.LblSDExempted.BackColor = System.Drawing.Color.Transparent
        Me.LblSDExempted.Location = New System.Drawing.Point(384, 49)
        Me.LblSDExempted.Name = "LblSDExempted"
        Me.LblSDExempted.Size = New System.Drawing.Size(106, 17)
        Me.LblSDExempted.TabIndex = 144
        Me.LblSDExempted.Text = "LblSDExempted"
        Me.LblFundPayUpCap.AutoSize = True
        Me.LblFundPayUpCap.BackColor = System.Drawing.Color.Transparent
        Me.LblFundPayUpCap.Location = New System.Drawing.Point(384, 17)
        Me.LblFundPayUpCap.Name = "LblFundPayUpCap"
        Me.LblFundPayUpCap.Size = New System.Drawing.Size(120, 17)
        Me.LblFundPayUpCap.TabIndex = 146
        Me.LblFundPayUpCap.Text = "LblFundPayUpCap"
        Me.LblFYStart.AutoSize = True
        Me.LblFYStart.BackColor = System.Drawing.Color.Transparent
        Me.LblFYStart.Location = New System.Drawing.Point(14, 145)
        Me.LblFYStart.Name = "LblFYStart"
        Me.LblFYStart.Size = New System.Drawing.Size(70, 17)
        Me.LblFYStart.TabIndex = 143
        Me.LblFYStart.Text = "LblFYStart"
        Me.LblFXSource.AutoSize = True
        Me.LblFXSource.BackColor = System.Drawing.Color.Transparent
        Me.LblFXSource.Location = New System.Drawing.Point(14, 113)
        Me.LblFXSource.Name = "LblFXSource"
        Me.LblFXSource.Size = New System.Drawing.Size(83, 17)
        Me.LblFXSource.TabIndex = 141
        Me.LblFXSource.Text = "LblFXSource"
        Me.LblEqtSource.AutoSize = True
        Me.LblEqtSource.BackColor = System.Drawing.Color.Transparent
        Me.LblEqtSource.Location = New System.Drawing.Point(14, 49)
        Me.LblEqtSource.Name = "LblEqtSource"
        Me.LblEqtSource.Size = New System.Drawing.Size(89, 17)
        Me.LblEqtSource.TabIndex = 142
        Me.LblEqtSource.Text = "LblEqtSource"
        Me.LblBndSource.AutoSize = True
        Me.LblBndSource.BackColor = System.Drawing.Color.Transparent
        Me.LblBndSource.Location = New System.Drawing.Point(14, 18)
        Me.LblBndSource.Name = "LblBndSource"
        Me.LblBndSource.Size = New System.Drawing.Size(92, 17)
        Me.LblBndSource.TabIndex = 140
        Me.LblBndSource.Text = "LblBndSource"
        Me.dvpPageFundInfo_1.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        Me.dvpPageFundInfo_2.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        Me.dvpPageCashParameters.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        Me.DxErrorProvider1.ContainerControl = Me
        Me.lblCshInvType.AutoSize = True
        Me.lblCshInvType.BackColor = System.Drawing.Color.Transparent
        Me.lblCshInvType.Location = New System.Drawing.Point(390, 316)
        Me.lblCshInvType.Name = "lblCshInvType"
        Me.lblCshInvType.Size = New System.Drawing.Size(94, 17)
        Me.lblCshInvType.TabIndex = 1091
        Me.lblCshInvType.Text = "lblCshInvType"
        Me.CmbCshInvType.Location = New System.Drawing.Point(549, 313)
        Me.CmbCshInvType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbCshInvType.Name = "CmbCshInvType"
        Me.CmbCshInvType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCshInvType.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCshInvType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Redo)})
        Me.CmbCshInvType.Properties.DropDownRows = 8
        Me.CmbCshInvType.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbCshInvType.Properties.HotTrackItems = False
        Me.CmbCshInvType.Properties.MaxLength = 10
        Me.CmbCshInvType.Properties.NullText = ""
        Me.CmbCshInvType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbCshInvType.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbCshInvType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCshInvType.Size = New System.Drawing.Size(175, 22)
        Me.CmbCshInvType.TabIndex = 1092
        ConditionValidationRule23.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule23.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.CmbCshInvType, ConditionValidationRule23)
        Me.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Appearance.Options.UseForeColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(808, 746)
        Me.Controls.Add(Me.Wizard)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("FormFundWizard.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "FormFundWizard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "FormFundWizard"
        CType(Me.Wizard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Wizard.ResumeLayout(False)
        Me.CompletionWizardPage.ResumeLayout(False)
        CType(Me.chkFeeSetting.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFundAmla.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFundGrpWiz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLimitWiz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVetoWiz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRptAttWiz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageFundInfo_1.ResumeLayout(False)
        CType(Me.grpFundInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFundInfo.ResumeLayout(False)
        Me.XtraScrollableControl2.ResumeLayout(False)
        Me.XtraScrollableControl2.PerformLayout()
        CType(Me.txtPerfFeeRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPerfFeeFreq.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbTrusteeFee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboEOYRolloverGrace.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbMirrorFund.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbIncPurificationFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbManagementFee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtModalCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbInvType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbShadow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbFundStrategy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFundGLPrefixMap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtADINumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbADI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEqtInvType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBndInvType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbFundType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbFundCDSAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbFundCustodian.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbFundManager.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbForignLiquidityCurrency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbPaymentEntityFor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbPaymentEntityLoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCompanyID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFundCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFundName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFundDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFundGLPrefix.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFundSortingIndex.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFundCountry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCurCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpDeclaration, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDeclaration.ResumeLayout(False)
        CType(Me.ChkSkipLimit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkRollEOY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkMonitorFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkPayOtherFee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkPayManagementFee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkMGSCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkDeclareInactive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageCashParameters.ResumeLayout(False)
        CType(Me.grpCashParameter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCashParameter.ResumeLayout(False)
        Me.grpCashParameter.PerformLayout()
        CType(Me.CboCshAccVal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCshFundAutoCap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbSMFIslamic.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbLimitGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbPlaceFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaxTenor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCreditLimit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt31DayLimit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt7DayLimit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrintCashFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCashCPGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageOptional.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.GrpCharges, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpCharges.ResumeLayout(False)
        CType(Me.CmbCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrpCounterParty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpCounterParty.ResumeLayout(False)
        Me.GrpCounterParty.PerformLayout()
        CType(Me.txtKWSPCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWebsite.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPostalCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCountry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContactPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrpConfidentialInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpConfidentialInfo.ResumeLayout(False)
        Me.GrpConfidentialInfo.PerformLayout()
        CType(Me.txtHiddenAddress3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHiddenAddress2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHiddenAddress1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHiddenName2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHiddenName1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrpAgent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpAgent.ResumeLayout(False)
        Me.GrpAgent.PerformLayout()
        CType(Me.CmbAgentCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageFundInfo_2.ResumeLayout(False)
        CType(Me.grpFundInformation2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFundInformation2.ResumeLayout(False)
        Me.XtraScrollableControl1.ResumeLayout(False)
        Me.XtraScrollableControl1.PerformLayout()
        CType(Me.CmbBaseFund.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbWithdrawalFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtEmail2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBndTranMethod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAmortMethod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbExchgGnL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbGSTExpFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiskFactor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSkipAmortAccre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaxPriceFall.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaxPriceRise.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbExpFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbPricingCur.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbUPMultiClassType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInitOfferPeriod.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInitOfferPeriod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInitOfferPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUPCapSettLef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBondInternalLimit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIndexBenchMark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbUTFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbForeignFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbSpecialValuation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInactiveDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInactiveDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbFWDValuMethod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEQTProcess.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbFundCycle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbIndexBenchMark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBondProcess.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBondMonitorFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEquityMonitorFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtNormalFinancialYearEnd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtNormalFinancialYearEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinanceYearEnd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinanceYearEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbDEVSource.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbValuationMethod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExternalBankAccNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbIslamicFund.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbStampDutyFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFundPaidUpCapital.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinanceYearStart.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinanceYearStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbFXSource.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEQTSource.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBNDSource.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpPageFundInfo_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpPageFundInfo_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpPageCashParameters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxVPageCash, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCshInvType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
