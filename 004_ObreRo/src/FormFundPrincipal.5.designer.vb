Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.ComponentModel
Imports System.Windows.Forms
Partial Public Class FormFundPrincipal
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormFundPrincipal))
        Dim ConditionValidationRule17 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule18 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule19 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule20 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule21 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule22 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule23 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule24 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule25 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.TxtJointApplicantEmail.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtJointApplicantEmail.Name = "TxtJointApplicantEmail"
        Me.TxtJointApplicantEmail.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtJointApplicantEmail.Properties.Appearance.Options.UseBackColor = True
        Me.TxtJointApplicantEmail.Size = New System.Drawing.Size(171, 20)
        Me.TxtJointApplicantEmail.TabIndex = 12
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.dvpIndividual3.SetValidationRule(Me.TxtJointApplicantEmail, ConditionValidationRule7)
        Me.TxtJointApplicantContact.Location = New System.Drawing.Point(592, 79)
        Me.TxtJointApplicantContact.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtJointApplicantContact.Name = "TxtJointApplicantContact"
        Me.TxtJointApplicantContact.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtJointApplicantContact.Properties.Appearance.Options.UseBackColor = True
        Me.TxtJointApplicantContact.Size = New System.Drawing.Size(171, 20)
        Me.TxtJointApplicantContact.TabIndex = 11
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.dvpIndividual3.SetValidationRule(Me.TxtJointApplicantContact, ConditionValidationRule8)
        Me.TxtJointApplicantOccupation.Location = New System.Drawing.Point(592, 53)
        Me.TxtJointApplicantOccupation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtJointApplicantOccupation.Name = "TxtJointApplicantOccupation"
        Me.TxtJointApplicantOccupation.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtJointApplicantOccupation.Properties.Appearance.Options.UseBackColor = True
        Me.TxtJointApplicantOccupation.Size = New System.Drawing.Size(171, 20)
        Me.TxtJointApplicantOccupation.TabIndex = 10
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.dvpIndividual3.SetValidationRule(Me.TxtJointApplicantOccupation, ConditionValidationRule9)
        Me.TxtJointApplicantRelation.Location = New System.Drawing.Point(197, 204)
        Me.TxtJointApplicantRelation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtJointApplicantRelation.Name = "TxtJointApplicantRelation"
        Me.TxtJointApplicantRelation.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtJointApplicantRelation.Properties.Appearance.Options.UseBackColor = True
        Me.TxtJointApplicantRelation.Size = New System.Drawing.Size(156, 20)
        Me.TxtJointApplicantRelation.TabIndex = 8
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule10.ErrorText = "This value is not valid"
        Me.dvpIndividual3.SetValidationRule(Me.TxtJointApplicantRelation, ConditionValidationRule10)
        Me.TxtJointApplicantICPassport.Location = New System.Drawing.Point(197, 154)
        Me.TxtJointApplicantICPassport.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtJointApplicantICPassport.Name = "TxtJointApplicantICPassport"
        Me.TxtJointApplicantICPassport.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtJointApplicantICPassport.Properties.Appearance.Options.UseBackColor = True
        Me.TxtJointApplicantICPassport.Size = New System.Drawing.Size(156, 20)
        Me.TxtJointApplicantICPassport.TabIndex = 6
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule11.ErrorText = "This value is not valid"
        Me.dvpIndividual3.SetValidationRule(Me.TxtJointApplicantICPassport, ConditionValidationRule11)
        Me.TxtJointApplicantOthername.Location = New System.Drawing.Point(197, 129)
        Me.TxtJointApplicantOthername.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtJointApplicantOthername.Name = "TxtJointApplicantOthername"
        Me.TxtJointApplicantOthername.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtJointApplicantOthername.Properties.Appearance.Options.UseBackColor = True
        Me.TxtJointApplicantOthername.Size = New System.Drawing.Size(156, 20)
        Me.TxtJointApplicantOthername.TabIndex = 5
        Me.TxtJointApplicantFirstname.Location = New System.Drawing.Point(197, 104)
        Me.TxtJointApplicantFirstname.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtJointApplicantFirstname.Name = "TxtJointApplicantFirstname"
        Me.TxtJointApplicantFirstname.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtJointApplicantFirstname.Properties.Appearance.Options.UseBackColor = True
        Me.TxtJointApplicantFirstname.Size = New System.Drawing.Size(156, 20)
        Me.TxtJointApplicantFirstname.TabIndex = 4
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "This value is not valid"
        Me.dvpIndividual3.SetValidationRule(Me.TxtJointApplicantFirstname, ConditionValidationRule12)
        Me.TxtJointApplicantSurname.Location = New System.Drawing.Point(197, 79)
        Me.TxtJointApplicantSurname.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtJointApplicantSurname.Name = "TxtJointApplicantSurname"
        Me.TxtJointApplicantSurname.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtJointApplicantSurname.Properties.Appearance.Options.UseBackColor = True
        Me.TxtJointApplicantSurname.Size = New System.Drawing.Size(156, 20)
        Me.TxtJointApplicantSurname.TabIndex = 3
        Me.LblJointApplicantSourceOfIncome.Location = New System.Drawing.Point(399, 157)
        Me.LblJointApplicantSourceOfIncome.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblJointApplicantSourceOfIncome.Name = "LblJointApplicantSourceOfIncome"
        Me.LblJointApplicantSourceOfIncome.Size = New System.Drawing.Size(160, 13)
        Me.LblJointApplicantSourceOfIncome.TabIndex = 12
        Me.LblJointApplicantSourceOfIncome.Text = "LblJointApplicantSourceOfIncome"
        Me.LblJointApplicantAnnualIncome.Location = New System.Drawing.Point(399, 132)
        Me.LblJointApplicantAnnualIncome.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblJointApplicantAnnualIncome.Name = "LblJointApplicantAnnualIncome"
        Me.LblJointApplicantAnnualIncome.Size = New System.Drawing.Size(148, 13)
        Me.LblJointApplicantAnnualIncome.TabIndex = 11
        Me.LblJointApplicantAnnualIncome.Text = "LblJointApplicantAnnualIncome"
        Me.LblJointApplicantEmail.Location = New System.Drawing.Point(399, 106)
        Me.LblJointApplicantEmail.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblJointApplicantEmail.Name = "LblJointApplicantEmail"
        Me.LblJointApplicantEmail.Size = New System.Drawing.Size(104, 13)
        Me.LblJointApplicantEmail.TabIndex = 10
        Me.LblJointApplicantEmail.Text = "LblJointApplicantEmail"
        Me.LblJointApplicantContact.Location = New System.Drawing.Point(399, 81)
        Me.LblJointApplicantContact.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblJointApplicantContact.Name = "LblJointApplicantContact"
        Me.LblJointApplicantContact.Size = New System.Drawing.Size(118, 13)
        Me.LblJointApplicantContact.TabIndex = 9
        Me.LblJointApplicantContact.Text = "LblJointApplicantContact"
        Me.LblJointApplicantOccupation.Location = New System.Drawing.Point(399, 55)
        Me.LblJointApplicantOccupation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblJointApplicantOccupation.Name = "LblJointApplicantOccupation"
        Me.LblJointApplicantOccupation.Size = New System.Drawing.Size(134, 13)
        Me.LblJointApplicantOccupation.TabIndex = 8
        Me.LblJointApplicantOccupation.Text = "LblJointApplicantOccupation"
        Me.LblJointApplicantRelation.Location = New System.Drawing.Point(11, 206)
        Me.LblJointApplicantRelation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblJointApplicantRelation.Name = "LblJointApplicantRelation"
        Me.LblJointApplicantRelation.Size = New System.Drawing.Size(119, 13)
        Me.LblJointApplicantRelation.TabIndex = 7
        Me.LblJointApplicantRelation.Text = "LblJointApplicantRelation"
        Me.LblJointApplicantGender.Location = New System.Drawing.Point(399, 28)
        Me.LblJointApplicantGender.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblJointApplicantGender.Name = "LblJointApplicantGender"
        Me.LblJointApplicantGender.Size = New System.Drawing.Size(115, 13)
        Me.LblJointApplicantGender.TabIndex = 6
        Me.LblJointApplicantGender.Text = "LblJointApplicantGender"
        Me.LblJointApplicantDOB.Location = New System.Drawing.Point(13, 182)
        Me.LblJointApplicantDOB.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblJointApplicantDOB.Name = "LblJointApplicantDOB"
        Me.LblJointApplicantDOB.Size = New System.Drawing.Size(101, 13)
        Me.LblJointApplicantDOB.TabIndex = 5
        Me.LblJointApplicantDOB.Text = "LblJointApplicantDOB"
        Me.LblJointApplicantICPassport.Location = New System.Drawing.Point(13, 157)
        Me.LblJointApplicantICPassport.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblJointApplicantICPassport.Name = "LblJointApplicantICPassport"
        Me.LblJointApplicantICPassport.Size = New System.Drawing.Size(133, 13)
        Me.LblJointApplicantICPassport.TabIndex = 4
        Me.LblJointApplicantICPassport.Text = "LblJointApplicantICPassport"
        Me.LblJointApplicantOthername.Location = New System.Drawing.Point(13, 132)
        Me.LblJointApplicantOthername.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblJointApplicantOthername.Name = "LblJointApplicantOthername"
        Me.LblJointApplicantOthername.Size = New System.Drawing.Size(134, 13)
        Me.LblJointApplicantOthername.TabIndex = 3
        Me.LblJointApplicantOthername.Text = "LblJointApplicantOthername"
        Me.LblJointApplicantFirstname.Location = New System.Drawing.Point(13, 106)
        Me.LblJointApplicantFirstname.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblJointApplicantFirstname.Name = "LblJointApplicantFirstname"
        Me.LblJointApplicantFirstname.Size = New System.Drawing.Size(127, 13)
        Me.LblJointApplicantFirstname.TabIndex = 2
        Me.LblJointApplicantFirstname.Text = "LblJointApplicantFirstname"
        Me.LblJointApplicantSurname.Location = New System.Drawing.Point(13, 81)
        Me.LblJointApplicantSurname.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblJointApplicantSurname.Name = "LblJointApplicantSurname"
        Me.LblJointApplicantSurname.Size = New System.Drawing.Size(122, 13)
        Me.LblJointApplicantSurname.TabIndex = 1
        Me.LblJointApplicantSurname.Text = "LblJointApplicantSurname"
        Me.LblJointApplicantSalutation.Location = New System.Drawing.Point(13, 55)
        Me.LblJointApplicantSalutation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblJointApplicantSalutation.Name = "LblJointApplicantSalutation"
        Me.LblJointApplicantSalutation.Size = New System.Drawing.Size(128, 13)
        Me.LblJointApplicantSalutation.TabIndex = 0
        Me.LblJointApplicantSalutation.Text = "LblJointApplicantSalutation"
        Me.PgCorporate.Controls.Add(Me.GroupControlCorporate)
        Me.PgCorporate.DescriptionText = "Please Fill In the Details of Corporate"
        Me.PgCorporate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PgCorporate.Name = "PgCorporate"
        Me.PgCorporate.Size = New System.Drawing.Size(775, 628)
        Me.PgCorporate.Text = "Fund Amla Corporate Page"
        Me.GroupControlCorporate.Controls.Add(Me.TxtOtherStatus)
        Me.GroupControlCorporate.Controls.Add(Me.LblOtherStatus)
        Me.GroupControlCorporate.Controls.Add(Me.LblCorporateOthers)
        Me.GroupControlCorporate.Controls.Add(Me.TxtCorporateEmail)
        Me.GroupControlCorporate.Controls.Add(Me.TxtDesignationCP2)
        Me.GroupControlCorporate.Controls.Add(Me.TxtDesignationCP1)
        Me.GroupControlCorporate.Controls.Add(Me.TxtCorporateTelephone)
        Me.GroupControlCorporate.Controls.Add(Me.TxtContactPerson2)
        Me.GroupControlCorporate.Controls.Add(Me.TxtContactPerson1)
        Me.GroupControlCorporate.Controls.Add(Me.TxtCorporateOthers)
        Me.GroupControlCorporate.Controls.Add(Me.LblCorporateEmail)
        Me.GroupControlCorporate.Controls.Add(Me.LblDesignationDepartment2)
        Me.GroupControlCorporate.Controls.Add(Me.LblDesignationDepartment1)
        Me.GroupControlCorporate.Controls.Add(Me.LblCorporateTelephone)
        Me.GroupControlCorporate.Controls.Add(Me.LblContactPerson2)
        Me.GroupControlCorporate.Controls.Add(Me.LblContactPerson1)
        Me.GroupControlCorporate.Controls.Add(Me.TextBox6)
        Me.GroupControlCorporate.Controls.Add(Me.TextBox5)
        Me.GroupControlCorporate.Controls.Add(Me.ToolStrip2)
        Me.GroupControlCorporate.Controls.Add(Me.GridControlPerson)
        Me.GroupControlCorporate.Controls.Add(Me.TxtCorporatePrincipal)
        Me.GroupControlCorporate.Controls.Add(Me.LblCorporatePrincipal)
        Me.GroupControlCorporate.Controls.Add(Me.CmbEntityType)
        Me.GroupControlCorporate.Controls.Add(Me.CmbCorpIncomeSource)
        Me.GroupControlCorporate.Controls.Add(Me.CmbCorpStatus)
        Me.GroupControlCorporate.Controls.Add(Me.dtInceptionDate)
        Me.GroupControlCorporate.Controls.Add(Me.TxtDepartment)
        Me.GroupControlCorporate.Controls.Add(Me.TxtNatureOfBusiness)
        Me.GroupControlCorporate.Controls.Add(Me.TxtCompanyRegNo)
        Me.GroupControlCorporate.Controls.Add(Me.TxtCorporateName)
        Me.GroupControlCorporate.Controls.Add(Me.LblDepartment)
        Me.GroupControlCorporate.Controls.Add(Me.LblEntityType)
        Me.GroupControlCorporate.Controls.Add(Me.LblCompSourceOfIncome)
        Me.GroupControlCorporate.Controls.Add(Me.LblStatus)
        Me.GroupControlCorporate.Controls.Add(Me.LblInceptionDate)
        Me.GroupControlCorporate.Controls.Add(Me.LblNatureOfBusiness)
        Me.GroupControlCorporate.Controls.Add(Me.LblCompanyRegNo)
        Me.GroupControlCorporate.Controls.Add(Me.LblCorporateName)
        Me.GroupControlCorporate.Location = New System.Drawing.Point(0, 0)
        Me.GroupControlCorporate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControlCorporate.Name = "GroupControlCorporate"
        Me.GroupControlCorporate.Size = New System.Drawing.Size(777, 624)
        Me.GroupControlCorporate.TabIndex = 0
        Me.GroupControlCorporate.Text = "GroupControlCorporate"
        Me.TxtOtherStatus.Location = New System.Drawing.Point(508, 58)
        Me.TxtOtherStatus.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtOtherStatus.Name = "TxtOtherStatus"
        Me.TxtOtherStatus.Size = New System.Drawing.Size(265, 20)
        Me.TxtOtherStatus.TabIndex = 7
        Me.LblOtherStatus.Location = New System.Drawing.Point(365, 60)
        Me.LblOtherStatus.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblOtherStatus.Name = "LblOtherStatus"
        Me.LblOtherStatus.Size = New System.Drawing.Size(72, 13)
        Me.LblOtherStatus.TabIndex = 143
        Me.LblOtherStatus.Text = "LblOtherStatus"
        Me.LblCorporateOthers.Location = New System.Drawing.Point(365, 115)
        Me.LblCorporateOthers.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblCorporateOthers.Name = "LblCorporateOthers"
        Me.LblCorporateOthers.Size = New System.Drawing.Size(95, 13)
        Me.LblCorporateOthers.TabIndex = 142
        Me.LblCorporateOthers.Text = "LblCorporateOthers"
        Me.TxtCorporateEmail.Location = New System.Drawing.Point(508, 288)
        Me.TxtCorporateEmail.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtCorporateEmail.Name = "TxtCorporateEmail"
        Me.TxtCorporateEmail.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtCorporateEmail.Properties.Appearance.Options.UseBackColor = True
        Me.TxtCorporateEmail.Size = New System.Drawing.Size(265, 20)
        Me.TxtCorporateEmail.TabIndex = 16
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule13.ErrorText = "This value is not valid"
        Me.dvpCorporate.SetValidationRule(Me.TxtCorporateEmail, ConditionValidationRule13)
        Me.TxtDesignationCP2.Location = New System.Drawing.Point(508, 262)
        Me.TxtDesignationCP2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtDesignationCP2.Name = "TxtDesignationCP2"
        Me.TxtDesignationCP2.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtDesignationCP2.Properties.Appearance.Options.UseBackColor = True
        Me.TxtDesignationCP2.Size = New System.Drawing.Size(265, 20)
        Me.TxtDesignationCP2.TabIndex = 14
        Me.TxtDesignationCP1.Location = New System.Drawing.Point(508, 235)
        Me.TxtDesignationCP1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtDesignationCP1.Name = "TxtDesignationCP1"
        Me.TxtDesignationCP1.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtDesignationCP1.Properties.Appearance.Options.UseBackColor = True
        Me.TxtDesignationCP1.Size = New System.Drawing.Size(265, 20)
        Me.TxtDesignationCP1.TabIndex = 12
        ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule14.ErrorText = "This value is not valid"
        Me.dvpCorporate.SetValidationRule(Me.TxtDesignationCP1, ConditionValidationRule14)
        Me.TxtCorporateTelephone.Location = New System.Drawing.Point(146, 288)
        Me.TxtCorporateTelephone.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtCorporateTelephone.Name = "TxtCorporateTelephone"
        Me.TxtCorporateTelephone.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtCorporateTelephone.Properties.Appearance.Options.UseBackColor = True
        Me.TxtCorporateTelephone.Size = New System.Drawing.Size(213, 20)
        Me.TxtCorporateTelephone.TabIndex = 15
        ConditionValidationRule15.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule15.ErrorText = "This value is not valid"
        Me.dvpCorporate.SetValidationRule(Me.TxtCorporateTelephone, ConditionValidationRule15)
        Me.TxtContactPerson2.Location = New System.Drawing.Point(146, 262)
        Me.TxtContactPerson2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtContactPerson2.Name = "TxtContactPerson2"
        Me.TxtContactPerson2.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtContactPerson2.Properties.Appearance.Options.UseBackColor = True
        Me.TxtContactPerson2.Size = New System.Drawing.Size(213, 20)
        Me.TxtContactPerson2.TabIndex = 13
        Me.TxtContactPerson1.Location = New System.Drawing.Point(146, 235)
        Me.TxtContactPerson1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtContactPerson1.Name = "TxtContactPerson1"
        Me.TxtContactPerson1.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtContactPerson1.Properties.Appearance.Options.UseBackColor = True
        Me.TxtContactPerson1.Size = New System.Drawing.Size(213, 20)
        Me.TxtContactPerson1.TabIndex = 11
        ConditionValidationRule16.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule16.ErrorText = "This value is not valid"
        Me.dvpCorporate.SetValidationRule(Me.TxtContactPerson1, ConditionValidationRule16)
        Me.TxtCorporateOthers.Location = New System.Drawing.Point(508, 113)
        Me.TxtCorporateOthers.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtCorporateOthers.Name = "TxtCorporateOthers"
        Me.TxtCorporateOthers.Size = New System.Drawing.Size(265, 20)
        Me.TxtCorporateOthers.TabIndex = 9
        Me.LblCorporateEmail.Location = New System.Drawing.Point(365, 290)
        Me.LblCorporateEmail.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblCorporateEmail.Name = "LblCorporateEmail"
        Me.LblCorporateEmail.Size = New System.Drawing.Size(86, 13)
        Me.LblCorporateEmail.TabIndex = 134
        Me.LblCorporateEmail.Text = "LblCorporateEmail"
        Me.LblDesignationDepartment2.Location = New System.Drawing.Point(365, 265)
        Me.LblDesignationDepartment2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblDesignationDepartment2.Name = "LblDesignationDepartment2"
        Me.LblDesignationDepartment2.Size = New System.Drawing.Size(132, 13)
        Me.LblDesignationDepartment2.TabIndex = 133
        Me.LblDesignationDepartment2.Text = "LblDesignationDepartment2"
        Me.LblDesignationDepartment1.Location = New System.Drawing.Point(365, 237)
        Me.LblDesignationDepartment1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblDesignationDepartment1.Name = "LblDesignationDepartment1"
        Me.LblDesignationDepartment1.Size = New System.Drawing.Size(123, 13)
        Me.LblDesignationDepartment1.TabIndex = 132
        Me.LblDesignationDepartment1.Text = "Designation & Department:"
        Me.LblCorporateTelephone.Location = New System.Drawing.Point(15, 290)
        Me.LblCorporateTelephone.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblCorporateTelephone.Name = "LblCorporateTelephone"
        Me.LblCorporateTelephone.Size = New System.Drawing.Size(112, 13)
        Me.LblCorporateTelephone.TabIndex = 131
        Me.LblCorporateTelephone.Text = "LblCorporateTelephone"
        Me.LblContactPerson2.Location = New System.Drawing.Point(15, 265)
        Me.LblContactPerson2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblContactPerson2.Name = "LblContactPerson2"
        Me.LblContactPerson2.Size = New System.Drawing.Size(90, 13)
        Me.LblContactPerson2.TabIndex = 130
        Me.LblContactPerson2.Text = "LblContactPerson2"
        Me.LblContactPerson1.Location = New System.Drawing.Point(15, 237)
        Me.LblContactPerson1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblContactPerson1.Name = "LblContactPerson1"
        Me.LblContactPerson1.Size = New System.Drawing.Size(90, 13)
        Me.LblContactPerson1.TabIndex = 129
        Me.LblContactPerson1.Text = "LblContactPerson1"
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Location = New System.Drawing.Point(15, 210)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(508, 14)
        Me.TextBox6.TabIndex = 128
        Me.TextBox6.Text = "Contact Person Details"
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Location = New System.Drawing.Point(15, 327)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(508, 14)
        Me.TextBox5.TabIndex = 127
        Me.TextBox5.Text = "Control Person Details"
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnNewDTAlert, Me.ToolStripSeparator25, Me.btnRefreshDTAlert, Me.ToolStripSeparator26, Me.btnEditDTAlert, Me.btnDeleteDTAlert, Me.ToolStripSeparator27, Me.btnExcelDTAlert})
        Me.ToolStrip2.Location = New System.Drawing.Point(15, 349)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip2.Size = New System.Drawing.Size(172, 27)
        Me.ToolStrip2.TabIndex = 126
        Me.ToolStrip2.Text = "ToolStrip2"
        Me.btnNewDTAlert.Image = CType(resources.GetObject("btnNewDTAlert.Image"), System.Drawing.Image)
        Me.btnNewDTAlert.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNewDTAlert.Name = "btnNewDTAlert"
        Me.btnNewDTAlert.Size = New System.Drawing.Size(55, 24)
        Me.btnNewDTAlert.Text = "New"
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(6, 27)
        Me.btnRefreshDTAlert.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnRefreshDTAlert.Image = Global.ObreRo.My.Resources.Resources.Fendaren_Refresh_S
        Me.btnRefreshDTAlert.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRefreshDTAlert.Name = "btnRefreshDTAlert"
        Me.btnRefreshDTAlert.Size = New System.Drawing.Size(24, 24)
        Me.btnRefreshDTAlert.Text = "Refresh"
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(6, 27)
        Me.btnEditDTAlert.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnEditDTAlert.Image = Global.ObreRo.My.Resources.Resources.Fendaren_Edit_S
        Me.btnEditDTAlert.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEditDTAlert.Name = "btnEditDTAlert"
        Me.btnEditDTAlert.Size = New System.Drawing.Size(24, 24)
        Me.btnEditDTAlert.Text = "Edit"
        Me.btnDeleteDTAlert.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDeleteDTAlert.Image = Global.ObreRo.My.Resources.Resources.Fendaren_Delete_S
        Me.btnDeleteDTAlert.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDeleteDTAlert.Name = "btnDeleteDTAlert"
        Me.btnDeleteDTAlert.Size = New System.Drawing.Size(24, 24)
        Me.btnDeleteDTAlert.Text = "Delete"
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(6, 27)
        Me.btnExcelDTAlert.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnExcelDTAlert.Image = Global.ObreRo.My.Resources.Resources.Fendaren_Excel_S
        Me.btnExcelDTAlert.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExcelDTAlert.Name = "btnExcelDTAlert"
        Me.btnExcelDTAlert.Size = New System.Drawing.Size(24, 24)
        Me.btnExcelDTAlert.Text = "Excel"
        Me.btnExcelDTAlert.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnExcelDTAlert.ToolTipText = "Export To Excel"
        Me.GridControlPerson.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControlPerson.Location = New System.Drawing.Point(15, 390)
        Me.GridControlPerson.MainView = Me.GridViewDT
        Me.GridControlPerson.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControlPerson.Name = "GridControlPerson"
        Me.GridControlPerson.Size = New System.Drawing.Size(759, 183)
        Me.GridControlPerson.TabIndex = 17
        Me.GridControlPerson.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewDT})
        Me.GridViewDT.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvFundCode, Me.gvPrincipal, Me.gvControlPerson, Me.gvFirstname, Me.gvICNumber, Me.gvNationality})
        Me.GridViewDT.DetailHeight = 284
        Me.GridViewDT.GridControl = Me.GridControlPerson
        Me.GridViewDT.Name = "GridViewDT"
        Me.GridViewDT.OptionsBehavior.Editable = False
        Me.GridViewDT.OptionsView.ShowGroupPanel = False
        Me.gvFundCode.Caption = "FundCode"
        Me.gvFundCode.FieldName = "qFundCode"
        Me.gvFundCode.MinWidth = 17
        Me.gvFundCode.Name = "gvFundCode"
        Me.gvFundCode.Visible = True
        Me.gvFundCode.VisibleIndex = 0
        Me.gvFundCode.Width = 64
        Me.gvPrincipal.Caption = "Principal"
        Me.gvPrincipal.FieldName = "Principal"
        Me.gvPrincipal.MinWidth = 17
        Me.gvPrincipal.Name = "gvPrincipal"
        Me.gvPrincipal.Visible = True
        Me.gvPrincipal.VisibleIndex = 1
        Me.gvPrincipal.Width = 64
        Me.gvControlPerson.Caption = "ControlPerson"
        Me.gvControlPerson.FieldName = "ControlPerson"
        Me.gvControlPerson.MinWidth = 17
        Me.gvControlPerson.Name = "gvControlPerson"
        Me.gvControlPerson.Visible = True
        Me.gvControlPerson.VisibleIndex = 2
        Me.gvControlPerson.Width = 64
        Me.gvFirstname.Caption = "Firstname"
        Me.gvFirstname.FieldName = "Firstname"
        Me.gvFirstname.MinWidth = 21
        Me.gvFirstname.Name = "gvFirstname"
        Me.gvFirstname.Visible = True
        Me.gvFirstname.VisibleIndex = 3
        Me.gvFirstname.Width = 81
        Me.gvICNumber.Caption = "ICNumber"
        Me.gvICNumber.FieldName = "ICNumber"
        Me.gvICNumber.MinWidth = 21
        Me.gvICNumber.Name = "gvICNumber"
        Me.gvICNumber.Visible = True
        Me.gvICNumber.VisibleIndex = 4
        Me.gvICNumber.Width = 81
        Me.gvNationality.Caption = "Nationality"
        Me.gvNationality.FieldName = "Nationality"
        Me.gvNationality.MinWidth = 21
        Me.gvNationality.Name = "gvNationality"
        Me.gvNationality.Visible = True
        Me.gvNationality.VisibleIndex = 5
        Me.gvNationality.Width = 81
        Me.TxtCorporatePrincipal.Location = New System.Drawing.Point(146, 30)
        Me.TxtCorporatePrincipal.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtCorporatePrincipal.Name = "TxtCorporatePrincipal"
        Me.TxtCorporatePrincipal.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtCorporatePrincipal.Properties.Appearance.Options.UseBackColor = True
        Me.TxtCorporatePrincipal.Size = New System.Drawing.Size(213, 20)
        Me.TxtCorporatePrincipal.TabIndex = 0
        ConditionValidationRule17.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule17.ErrorText = "This value is not valid"
        Me.dvpCorporate.SetValidationRule(Me.TxtCorporatePrincipal, ConditionValidationRule17)
        Me.LblCorporatePrincipal.Location = New System.Drawing.Point(15, 32)
        Me.LblCorporatePrincipal.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblCorporatePrincipal.Name = "LblCorporatePrincipal"
        Me.LblCorporatePrincipal.Size = New System.Drawing.Size(101, 13)
        Me.LblCorporatePrincipal.TabIndex = 122
        Me.LblCorporatePrincipal.Text = "LblCorporatePrincipal"
        Me.CmbEntityType.Location = New System.Drawing.Point(508, 141)
        Me.CmbEntityType.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbEntityType.Name = "CmbEntityType"
        Me.CmbEntityType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEntityType.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEntityType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbEntityType.Properties.Items.AddRange(New Object() {"Depository Institution, Custodial Institution or Specified Insurance Company", "An Investment Entity located in a Non-Participating Jurisdiction and managed by another Financial Institution", "Other Investment Entity", "Active Non-Financial Entity - Government Entity or Central Bank, an International Organisation, other", "Active Non-Financial Entity - a corporation the stock of which is regularly traded on an established securities market & a corporation which is a related entity of such a corporation", "Passive Non-Financial Entity"})
        Me.CmbEntityType.Size = New System.Drawing.Size(265, 20)
        Me.CmbEntityType.TabIndex = 10
        ConditionValidationRule18.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule18.ErrorText = "This value is not valid"
        Me.dvpCorporate.SetValidationRule(Me.CmbEntityType, ConditionValidationRule18)
        Me.CmbCorpIncomeSource.Location = New System.Drawing.Point(508, 85)
        Me.CmbCorpIncomeSource.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbCorpIncomeSource.Name = "CmbCorpIncomeSource"
        Me.CmbCorpIncomeSource.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCorpIncomeSource.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCorpIncomeSource.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbCorpIncomeSource.Properties.Items.AddRange(New Object() {"Disposal of non-core business/ assets/ Investments", "Fund raising exercise such as rights issue", "Cash in hand/ surplus fund/ working capital", "Others"})
        Me.CmbCorpIncomeSource.Size = New System.Drawing.Size(265, 20)
        Me.CmbCorpIncomeSource.TabIndex = 8
        ConditionValidationRule19.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule19.ErrorText = "This value is not valid"
        Me.dvpCorporate.SetValidationRule(Me.CmbCorpIncomeSource, ConditionValidationRule19)
        Me.CmbCorpStatus.Location = New System.Drawing.Point(508, 30)
        Me.CmbCorpStatus.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbCorpStatus.Name = "CmbCorpStatus"
        Me.CmbCorpStatus.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCorpStatus.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCorpStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbCorpStatus.Properties.Items.AddRange(New Object() {"Incorporated in Malaysia, Bumiputera Controlled", "Incorporated in Malaysia, Non-Bumipurtera Controlled", "Incorporated Outside Malaysia", "Others"})
        Me.CmbCorpStatus.Size = New System.Drawing.Size(265, 20)
        Me.CmbCorpStatus.TabIndex = 6
        ConditionValidationRule20.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule20.ErrorText = "This value is not valid"
        Me.dvpCorporate.SetValidationRule(Me.CmbCorpStatus, ConditionValidationRule20)
        Me.dtInceptionDate.EditValue = Nothing
        Me.dtInceptionDate.Location = New System.Drawing.Point(146, 142)
        Me.dtInceptionDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtInceptionDate.Name = "dtInceptionDate"
        Me.dtInceptionDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtInceptionDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtInceptionDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInceptionDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInceptionDate.Size = New System.Drawing.Size(213, 20)
        Me.dtInceptionDate.TabIndex = 4
        ConditionValidationRule21.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule21.ErrorText = "This value is not valid"
        Me.dvpCorporate.SetValidationRule(Me.dtInceptionDate, ConditionValidationRule21)
        Me.TxtDepartment.Location = New System.Drawing.Point(145, 171)
        Me.TxtDepartment.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtDepartment.Name = "TxtDepartment"
        Me.TxtDepartment.Size = New System.Drawing.Size(213, 20)
        Me.TxtDepartment.TabIndex = 5
        Me.TxtNatureOfBusiness.Location = New System.Drawing.Point(146, 114)
        Me.TxtNatureOfBusiness.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtNatureOfBusiness.Name = "TxtNatureOfBusiness"
        Me.TxtNatureOfBusiness.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtNatureOfBusiness.Properties.Appearance.Options.UseBackColor = True
        Me.TxtNatureOfBusiness.Size = New System.Drawing.Size(213, 20)
        Me.TxtNatureOfBusiness.TabIndex = 3
        ConditionValidationRule22.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule22.ErrorText = "This value is not valid"
        Me.dvpCorporate.SetValidationRule(Me.TxtNatureOfBusiness, ConditionValidationRule22)
        Me.TxtCompanyRegNo.Location = New System.Drawing.Point(146, 85)
        Me.TxtCompanyRegNo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtCompanyRegNo.Name = "TxtCompanyRegNo"
        Me.TxtCompanyRegNo.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtCompanyRegNo.Properties.Appearance.Options.UseBackColor = True
        Me.TxtCompanyRegNo.Size = New System.Drawing.Size(213, 20)
        Me.TxtCompanyRegNo.TabIndex = 2
        ConditionValidationRule23.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule23.ErrorText = "This value is not valid"
        Me.dvpCorporate.SetValidationRule(Me.TxtCompanyRegNo, ConditionValidationRule23)
        Me.TxtCorporateName.Location = New System.Drawing.Point(146, 58)
        Me.TxtCorporateName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtCorporateName.Name = "TxtCorporateName"
        Me.TxtCorporateName.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtCorporateName.Properties.Appearance.Options.UseBackColor = True
        Me.TxtCorporateName.Size = New System.Drawing.Size(213, 20)
        Me.TxtCorporateName.TabIndex = 1
        ConditionValidationRule24.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule24.ErrorText = "This value is not valid"
        Me.dvpCorporate.SetValidationRule(Me.TxtCorporateName, ConditionValidationRule24)
        Me.LblDepartment.Location = New System.Drawing.Point(15, 173)
        Me.LblDepartment.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblDepartment.Name = "LblDepartment"
        Me.LblDepartment.Size = New System.Drawing.Size(70, 13)
        Me.LblDepartment.TabIndex = 7
        Me.LblDepartment.Text = "LblDepartment"
        Me.LblEntityType.Location = New System.Drawing.Point(365, 144)
        Me.LblEntityType.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblEntityType.Name = "LblEntityType"
        Me.LblEntityType.Size = New System.Drawing.Size(65, 13)
        Me.LblEntityType.TabIndex = 6
        Me.LblEntityType.Text = "LblEntityType"
        Me.LblCompSourceOfIncome.Location = New System.Drawing.Point(365, 88)
        Me.LblCompSourceOfIncome.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblCompSourceOfIncome.Name = "LblCompSourceOfIncome"
        Me.LblCompSourceOfIncome.Size = New System.Drawing.Size(120, 13)
        Me.LblCompSourceOfIncome.TabIndex = 5
        Me.LblCompSourceOfIncome.Text = "LblCompSourceOfIncome"
        Me.LblStatus.Location = New System.Drawing.Point(365, 32)
        Me.LblStatus.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblStatus.Name = "LblStatus"
        Me.LblStatus.Size = New System.Drawing.Size(44, 13)
        Me.LblStatus.TabIndex = 4
        Me.LblStatus.Text = "LblStatus"
        Me.LblInceptionDate.Location = New System.Drawing.Point(15, 145)
        Me.LblInceptionDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblInceptionDate.Name = "LblInceptionDate"
    End Sub
End Class
