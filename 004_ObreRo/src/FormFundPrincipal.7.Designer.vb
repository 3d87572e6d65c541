Partial Class FormFundPrincipal
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Me.ChkSyariahStock.Name = "ChkSyariahStock"
        Me.ChkSyariahStock.Properties.Caption = "Syariah Stocks (as defined by the Securities Commission)"
        Me.ChkSyariahStock.Size = New System.Drawing.Size(724, 18)
        Me.ChkSyariahStock.TabIndex = 6
        '
        'ChkEthicalFund
        '
        Me.ChkEthicalFund.Location = New System.Drawing.Point(9, 148)
        Me.ChkEthicalFund.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ChkEthicalFund.Name = "ChkEthicalFund"
        Me.ChkEthicalFund.Properties.Caption = "Ethical Fund"
        Me.ChkEthicalFund.Size = New System.Drawing.Size(724, 18)
        Me.ChkEthicalFund.TabIndex = 5
        '
        'ChkForeignSec
        '
        Me.ChkForeignSec.Location = New System.Drawing.Point(9, 126)
        Me.ChkForeignSec.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ChkForeignSec.Name = "ChkForeignSec"
        Me.ChkForeignSec.Properties.Caption = "Foreign Securities"
        Me.ChkForeignSec.Size = New System.Drawing.Size(724, 18)
        Me.ChkForeignSec.TabIndex = 4
        '
        'ChkUnitTrust
        '
        Me.ChkUnitTrust.Location = New System.Drawing.Point(9, 104)
        Me.ChkUnitTrust.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ChkUnitTrust.Name = "ChkUnitTrust"
        Me.ChkUnitTrust.Properties.Caption = "Unit Trusts"
        Me.ChkUnitTrust.Size = New System.Drawing.Size(724, 18)
        Me.ChkUnitTrust.TabIndex = 3
        '
        'ChkStock
        '
        Me.ChkStock.Location = New System.Drawing.Point(9, 82)
        Me.ChkStock.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ChkStock.Name = "ChkStock"
        Me.ChkStock.Properties.Caption = "Stock and shares (including their derivatives) (Local Only)"
        Me.ChkStock.Size = New System.Drawing.Size(724, 18)
        Me.ChkStock.TabIndex = 2
        '
        'ChkBond
        '
        Me.ChkBond.Location = New System.Drawing.Point(9, 60)
        Me.ChkBond.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ChkBond.Name = "ChkBond"
        Me.ChkBond.Properties.Caption = "Bond and debentures (Local Only)"
        Me.ChkBond.Size = New System.Drawing.Size(724, 18)
        Me.ChkBond.TabIndex = 1
        '
        'ChkCash
        '
        Me.ChkCash.Location = New System.Drawing.Point(9, 38)
        Me.ChkCash.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ChkCash.Name = "ChkCash"
        Me.ChkCash.Properties.Caption = "Cash and other money market instruments (Local Only)"
        Me.ChkCash.Size = New System.Drawing.Size(724, 18)
        Me.ChkCash.TabIndex = 0
        '
        'TextBox9
        '
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.Location = New System.Drawing.Point(175, 92)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(35, 14)
        Me.TextBox9.TabIndex = 131
        Me.TextBox9.Text = "MYR:"
        '
        'TxtInitialInvesmentAmt
        '
        Me.TxtInitialInvesmentAmt.Location = New System.Drawing.Point(215, 89)
        Me.TxtInitialInvesmentAmt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtInitialInvesmentAmt.Name = "TxtInitialInvesmentAmt"
        Me.TxtInitialInvesmentAmt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TxtInitialInvesmentAmt.Properties.MaxLength = 32
        Me.TxtInitialInvesmentAmt.Size = New System.Drawing.Size(161, 20)
        Me.TxtInitialInvesmentAmt.TabIndex = 130
        '
        'TextBox8
        '
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Location = New System.Drawing.Point(14, 92)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(146, 14)
        Me.TextBox8.TabIndex = 129
        Me.TextBox8.Text = "Initial Investment Amount"
        '
        'TextBox7
        '
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Location = New System.Drawing.Point(14, 35)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(508, 14)
        Me.TextBox7.TabIndex = 128
        Me.TextBox7.Text = "Investment Mandate"
        '
        'RadioGroup2
        '
        Me.RadioGroup2.Location = New System.Drawing.Point(14, 53)
        Me.RadioGroup2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioGroup2.Name = "RadioGroup2"
        Me.RadioGroup2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.RadioGroup2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Discretionary"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Non-Discretionary")})
        Me.RadioGroup2.Size = New System.Drawing.Size(404, 26)
        Me.RadioGroup2.TabIndex = 0
        '
        'dvpIndividual
        '
        Me.dvpIndividual.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'dvpAmla
        '
        Me.dvpAmla.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'DxErrorProvider1
        '
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'FormFundPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(807, 771)
        Me.Controls.Add(Me.WizardControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MaximizeBox = False
        Me.Name = "FormFundPrincipal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormFundPrincipal"
        CType(Me.WizardControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardControl1.ResumeLayout(False)
        Me.PgCriteria.ResumeLayout(False)
        CType(Me.GroupControlCriteria, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlCriteria.ResumeLayout(False)
        Me.GroupControlCriteria.PerformLayout()
        CType(Me.CmbClientType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbFundCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PgIndividual.ResumeLayout(False)
        CType(Me.GroupControlIndividual, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlIndividual.ResumeLayout(False)
        Me.GroupControlIndividual.PerformLayout()
        CType(Me.TxtKwspCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbOtherNationality.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtOtherSourceOfIncome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtOtherOccupation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtOtherRace.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtOtherMaritalStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDOB.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDOB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControlIndividualRelation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlIndividualRelation.ResumeLayout(False)
        Me.GroupControlIndividualRelation.PerformLayout()
        CType(Me.TxtOtherRelation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbRelatedRelationship.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtRelatedName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControlMailingAdd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlMailingAdd.ResumeLayout(False)
        Me.GroupControlMailingAdd.PerformLayout()
        CType(Me.CmbMailCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbMailState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMBMailCountry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtMailingPostcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtMailingAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControlAdd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlAdd.ResumeLayout(False)
        Me.GroupControlAdd.PerformLayout()
        CType(Me.CmbCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCountry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtPostcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEditSameAdd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEstimatedNetWorth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbRisk.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbAnnualIncome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSourceIncome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbOccupation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbReligion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMBNationality.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBirthTown.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBirthCountry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbRace.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbMaritalStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbGender.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbSalutation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtIncomeTaxNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtMobile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtTel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtICPassport.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtOthername.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtFirstname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtSurname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtPrincipal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PgIndividual2.ResumeLayout(False)
        CType(Me.GroupControlEmployer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlEmployer.ResumeLayout(False)
        Me.GroupControlEmployer.PerformLayout()
        CType(Me.TxtOtherBusinessDetails.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEmployerCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEmployerState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEmployerCountry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEmployerBusinessDetails.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtEmployerFax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtEmployerContact.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtEmployerYearEmployed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtEmployerDesignation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtEmployerPostcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtEmployerAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtEmployerNatureOfBusiness.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtEmployerName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControlTaxIndividual, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlTaxIndividual.ResumeLayout(False)
        Me.GroupControlTaxIndividual.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbReasonLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbTaxDeclare.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PgIndividual3.ResumeLayout(False)
        CType(Me.CheckEditJointApplicant.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControlJointApplicant, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlJointApplicant.ResumeLayout(False)
        Me.GroupControlJointApplicant.PerformLayout()
        CType(Me.TxtOtherJASourceOfIncome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtJointApplicantPrincipal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControlJointApplicantMailingAdd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlJointApplicantMailingAdd.ResumeLayout(False)
        Me.GroupControlJointApplicantMailingAdd.PerformLayout()
        CType(Me.CmbJointApplicantMailCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbJointApplicantMailState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbJointApplicantMailCountry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtJointApplicantMailPostcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtJointApplicantMailAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControlJointApplicantAdd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlJointApplicantAdd.ResumeLayout(False)
        Me.GroupControlJointApplicantAdd.PerformLayout()
        CType(Me.CmbJointApplicantCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbJointApplicantState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbJointApplicantCountry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtJointApplicantPostcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtJointApplicantAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEditSameAddJointApplicant.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbJointApplicantSourceOfIncome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbJointApplicantAnnualIncome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbJointApplicantGender.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtJointApplicantDOB.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtJointApplicantDOB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbJointApplicantSalutation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtJointApplicantEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtJointApplicantContact.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtJointApplicantOccupation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtJointApplicantRelation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtJointApplicantICPassport.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtJointApplicantOthername.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtJointApplicantFirstname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtJointApplicantSurname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PgCorporate.ResumeLayout(False)
        CType(Me.GroupControlCorporate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlCorporate.ResumeLayout(False)
        Me.GroupControlCorporate.PerformLayout()
        CType(Me.TxtOtherStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCorporateEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtDesignationCP2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtDesignationCP1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCorporateTelephone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtContactPerson2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtContactPerson1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCorporateOthers.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.GridControlPerson, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewDT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCorporatePrincipal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEntityType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCorpIncomeSource.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCorpStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInceptionDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInceptionDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtDepartment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtNatureOfBusiness.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCompanyRegNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCorporateName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PgCorporate2.ResumeLayout(False)
        CType(Me.GroupControlCorporateMailingAdd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlCorporateMailingAdd.ResumeLayout(False)
        Me.GroupControlCorporateMailingAdd.PerformLayout()
        CType(Me.CmbCorporateMailCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCorporateMailState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCorporateMailCountry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCorporateMailPostcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCorporateMailAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControlCorporateAdd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlCorporateAdd.ResumeLayout(False)
        Me.GroupControlCorporateAdd.PerformLayout()
        CType(Me.CmbCorporateCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCorporateState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCorporateCountry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCorporatePostcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCorporateAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEditSameAddCorporate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControlCorporateTax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlCorporateTax.ResumeLayout(False)
        Me.GroupControlCorporateTax.PerformLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbReasonCPLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbTaxDeclareCorporate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PgIndividual4.ResumeLayout(False)
        CType(Me.GroupControlJointApplicantTax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlJointApplicantTax.ResumeLayout(False)
        Me.GroupControlJointApplicantTax.PerformLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbReasonJALookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbTaxDeclareJointApplicant.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGrpMode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControlAuthorizedSign, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PgInvestmentCriteria.ResumeLayout(False)
        CType(Me.GCInvestmentDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCInvestmentDetails.ResumeLayout(False)
        Me.GCInvestmentDetails.PerformLayout()
        CType(Me.GCInvestmentAssetClient, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCInvestmentAssetClient.ResumeLayout(False)
        CType(Me.TxtOthersInvestment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkOthers.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkIPO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSyariahStock.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkEthicalFund.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkForeignSec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkUnitTrust.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkStock.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkBond.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtInitialInvesmentAmt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpIndividual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpIndividual2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpIndividual3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpIndividual4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpCorporate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpCorporate2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpAmla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
