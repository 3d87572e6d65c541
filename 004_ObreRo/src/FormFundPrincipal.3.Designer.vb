Partial Class FormFundPrincipal
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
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
        Me.CmbBirthTown.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbBirthTown.Size = New System.Drawing.Size(129, 20)
        Me.CmbBirthTown.TabIndex = 15
        Me.CmbBirthCountry.Location = New System.Drawing.Point(357, 125)
        Me.CmbBirthCountry.Name = "CmbBirthCountry"
        Me.CmbBirthCountry.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbBirthCountry.Properties.Appearance.Options.UseBackColor = True
        Me.CmbBirthCountry.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbBirthCountry.Properties.DropDownRows = 8
        Me.CmbBirthCountry.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbBirthCountry.Properties.HotTrackItems = False
        Me.CmbBirthCountry.Properties.NullText = ""
        Me.CmbBirthCountry.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbBirthCountry.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbBirthCountry.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbBirthCountry.Size = New System.Drawing.Size(129, 20)
        Me.CmbBirthCountry.TabIndex = 14
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpIndividual.SetValidationRule(Me.CmbBirthCountry, ConditionValidationRule1)
        Me.CmbRace.Location = New System.Drawing.Point(357, 26)
        Me.CmbRace.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbRace.Name = "CmbRace"
        Me.CmbRace.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbRace.Properties.Appearance.Options.UseBackColor = True
        Me.CmbRace.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.CmbRace.Properties.Items.AddRange(New Object() {"Malay", "Chinese", "Indian", "Others"})
        Me.CmbRace.Size = New System.Drawing.Size(129, 20)
        Me.CmbRace.TabIndex = 10
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpIndividual.SetValidationRule(Me.CmbRace, ConditionValidationRule2)
        Me.CmbMaritalStatus.Location = New System.Drawing.Point(119, 176)
        Me.CmbMaritalStatus.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbMaritalStatus.Name = "CmbMaritalStatus"
        Me.CmbMaritalStatus.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbMaritalStatus.Properties.Appearance.Options.UseBackColor = True
        Me.CmbMaritalStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.CmbMaritalStatus.Properties.Items.AddRange(New Object() {"Single", "Married", "Others"})
        Me.CmbMaritalStatus.Size = New System.Drawing.Size(129, 20)
        Me.CmbMaritalStatus.TabIndex = 6
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpIndividual.SetValidationRule(Me.CmbMaritalStatus, ConditionValidationRule3)
        Me.CmbGender.Location = New System.Drawing.Point(119, 151)
        Me.CmbGender.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbGender.Name = "CmbGender"
        Me.CmbGender.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbGender.Properties.Appearance.Options.UseBackColor = True
        Me.CmbGender.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.CmbGender.Properties.Items.AddRange(New Object() {"Male", "Female"})
        Me.CmbGender.Size = New System.Drawing.Size(129, 20)
        Me.CmbGender.TabIndex = 5
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpIndividual.SetValidationRule(Me.CmbGender, ConditionValidationRule4)
        Me.CmbSalutation.Location = New System.Drawing.Point(119, 51)
        Me.CmbSalutation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbSalutation.Name = "CmbSalutation"
        Me.CmbSalutation.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CmbSalutation.Properties.Appearance.Options.UseBackColor = True
        Me.CmbSalutation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.CmbSalutation.Properties.Items.AddRange(New Object() {"Mrs", "Ms", "Mr", "Sir", "Dr", "Dato", "Datin", "Datuk", "Dato’"})
        Me.CmbSalutation.Size = New System.Drawing.Size(129, 20)
        Me.CmbSalutation.TabIndex = 1
        Me.TxtIncomeTaxNumber.Location = New System.Drawing.Point(619, 76)
        Me.TxtIncomeTaxNumber.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtIncomeTaxNumber.Name = "TxtIncomeTaxNumber"
        Me.TxtIncomeTaxNumber.Size = New System.Drawing.Size(147, 20)
        Me.TxtIncomeTaxNumber.TabIndex = 22
        Me.TxtEmail.Location = New System.Drawing.Point(357, 249)
        Me.TxtEmail.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtEmail.Name = "TxtEmail"
        Me.TxtEmail.Size = New System.Drawing.Size(129, 20)
        Me.TxtEmail.TabIndex = 19
        Me.TxtMobile.Location = New System.Drawing.Point(619, 51)
        Me.TxtMobile.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtMobile.Name = "TxtMobile"
        Me.TxtMobile.Size = New System.Drawing.Size(147, 20)
        Me.TxtMobile.TabIndex = 21
        Me.TxtTel.Location = New System.Drawing.Point(619, 26)
        Me.TxtTel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtTel.Name = "TxtTel"
        Me.TxtTel.Size = New System.Drawing.Size(147, 20)
        Me.TxtTel.TabIndex = 20
        Me.TxtICPassport.Location = New System.Drawing.Point(119, 225)
        Me.TxtICPassport.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtICPassport.Name = "TxtICPassport"
        Me.TxtICPassport.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtICPassport.Properties.Appearance.Options.UseBackColor = True
        Me.TxtICPassport.Size = New System.Drawing.Size(129, 20)
        Me.TxtICPassport.TabIndex = 8
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.dvpIndividual.SetValidationRule(Me.TxtICPassport, ConditionValidationRule5)
        Me.TxtOthername.Location = New System.Drawing.Point(119, 125)
        Me.TxtOthername.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtOthername.Name = "TxtOthername"
        Me.TxtOthername.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtOthername.Properties.Appearance.Options.UseBackColor = True
        Me.TxtOthername.Size = New System.Drawing.Size(129, 20)
        Me.TxtOthername.TabIndex = 4
        Me.TxtFirstname.Location = New System.Drawing.Point(119, 101)
        Me.TxtFirstname.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtFirstname.Name = "TxtFirstname"
        Me.TxtFirstname.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtFirstname.Properties.Appearance.Options.UseBackColor = True
        Me.TxtFirstname.Size = New System.Drawing.Size(129, 20)
        Me.TxtFirstname.TabIndex = 3
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.dvpIndividual.SetValidationRule(Me.TxtFirstname, ConditionValidationRule6)
        Me.TxtSurname.Location = New System.Drawing.Point(119, 76)
        Me.TxtSurname.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtSurname.Name = "TxtSurname"
        Me.TxtSurname.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtSurname.Properties.Appearance.Options.UseBackColor = True
        Me.TxtSurname.Size = New System.Drawing.Size(129, 20)
        Me.TxtSurname.TabIndex = 2
        Me.TxtPrincipal.Location = New System.Drawing.Point(119, 26)
        Me.TxtPrincipal.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtPrincipal.Name = "TxtPrincipal"
        Me.TxtPrincipal.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtPrincipal.Properties.Appearance.Options.UseBackColor = True
        Me.TxtPrincipal.Size = New System.Drawing.Size(129, 20)
        Me.TxtPrincipal.TabIndex = 0
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.dvpIndividual.SetValidationRule(Me.TxtPrincipal, ConditionValidationRule7)
        Me.LblEstimatedNetWorth.Location = New System.Drawing.Point(500, 128)
        Me.LblEstimatedNetWorth.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblEstimatedNetWorth.Name = "LblEstimatedNetWorth"
        Me.LblEstimatedNetWorth.Size = New System.Drawing.Size(107, 13)
        Me.LblEstimatedNetWorth.TabIndex = 24
        Me.LblEstimatedNetWorth.Text = "LblEstimatedNetWorth"
        Me.LblRisk.Location = New System.Drawing.Point(500, 103)
        Me.LblRisk.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblRisk.Name = "LblRisk"
        Me.LblRisk.Size = New System.Drawing.Size(32, 13)
        Me.LblRisk.TabIndex = 23
        Me.LblRisk.Text = "LblRisk"
        Me.LblIncomeTaxNumber.Location = New System.Drawing.Point(500, 79)
        Me.LblIncomeTaxNumber.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblIncomeTaxNumber.Name = "LblIncomeTaxNumber"
        Me.LblIncomeTaxNumber.Size = New System.Drawing.Size(103, 13)
        Me.LblIncomeTaxNumber.TabIndex = 22
        Me.LblIncomeTaxNumber.Text = "LblIncomeTaxNumber"
        Me.LblEmail.Location = New System.Drawing.Point(254, 252)
        Me.LblEmail.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblEmail.Name = "LblEmail"
        Me.LblEmail.Size = New System.Drawing.Size(37, 13)
        Me.LblEmail.TabIndex = 19
        Me.LblEmail.Text = "LblEmail"
        Me.LblAnnualIncome.Location = New System.Drawing.Point(500, 203)
        Me.LblAnnualIncome.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblAnnualIncome.Name = "LblAnnualIncome"
        Me.LblAnnualIncome.Size = New System.Drawing.Size(81, 13)
        Me.LblAnnualIncome.TabIndex = 18
        Me.LblAnnualIncome.Text = "LblAnnualIncome"
        Me.LblSourceOfIncome.Location = New System.Drawing.Point(500, 154)
        Me.LblSourceOfIncome.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblSourceOfIncome.Name = "LblSourceOfIncome"
        Me.LblSourceOfIncome.Size = New System.Drawing.Size(93, 13)
        Me.LblSourceOfIncome.TabIndex = 17
        Me.LblSourceOfIncome.Text = "LblSourceOfIncome"
        Me.LblMobile.Location = New System.Drawing.Point(500, 54)
        Me.LblMobile.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblMobile.Name = "LblMobile"
        Me.LblMobile.Size = New System.Drawing.Size(43, 13)
        Me.LblMobile.TabIndex = 16
        Me.LblMobile.Text = "LblMobile"
        Me.LblTel.Location = New System.Drawing.Point(500, 28)
        Me.LblTel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblTel.Name = "LblTel"
        Me.LblTel.Size = New System.Drawing.Size(27, 13)
        Me.LblTel.TabIndex = 15
        Me.LblTel.Text = "LblTel"
        Me.LblOccupation.Location = New System.Drawing.Point(254, 203)
        Me.LblOccupation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblOccupation.Name = "LblOccupation"
        Me.LblOccupation.Size = New System.Drawing.Size(67, 13)
        Me.LblOccupation.TabIndex = 14
        Me.LblOccupation.Text = "LblOccupation"
        Me.LblReligion.Location = New System.Drawing.Point(254, 178)
        Me.LblReligion.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblReligion.Name = "LblReligion"
        Me.LblReligion.Size = New System.Drawing.Size(50, 13)
        Me.LblReligion.TabIndex = 13
        Me.LblReligion.Text = "LblReligion"
        Me.LblNationality.Location = New System.Drawing.Point(254, 79)
        Me.LblNationality.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblNationality.Name = "LblNationality"
        Me.LblNationality.Size = New System.Drawing.Size(64, 13)
        Me.LblNationality.TabIndex = 12
        Me.LblNationality.Text = "LblNationality"
        Me.LblICPassport.Location = New System.Drawing.Point(15, 228)
        Me.LblICPassport.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblICPassport.Name = "LblICPassport"
        Me.LblICPassport.Size = New System.Drawing.Size(66, 13)
        Me.LblICPassport.TabIndex = 11
        Me.LblICPassport.Text = "LblICPassport"
        Me.LblBirthTown.Location = New System.Drawing.Point(254, 154)
        Me.LblBirthTown.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblBirthTown.Name = "LblBirthTown"
        Me.LblBirthTown.Size = New System.Drawing.Size(61, 13)
        Me.LblBirthTown.TabIndex = 10
        Me.LblBirthTown.Text = "LblBirthTown"
        Me.LblBirthCountry.Location = New System.Drawing.Point(254, 128)
        Me.LblBirthCountry.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblBirthCountry.Name = "LblBirthCountry"
        Me.LblBirthCountry.Size = New System.Drawing.Size(74, 13)
        Me.LblBirthCountry.TabIndex = 9
        Me.LblBirthCountry.Text = "LblBirthCountry"
        Me.LblRace.Location = New System.Drawing.Point(254, 28)
        Me.LblRace.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblRace.Name = "LblRace"
        Me.LblRace.Size = New System.Drawing.Size(37, 13)
        Me.LblRace.TabIndex = 8
        Me.LblRace.Text = "LblRace"
        Me.LblDOB.Location = New System.Drawing.Point(15, 252)
        Me.LblDOB.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblDOB.Name = "LblDOB"
        Me.LblDOB.Size = New System.Drawing.Size(34, 13)
        Me.LblDOB.TabIndex = 7
        Me.LblDOB.Text = "LblDOB"
        Me.LblMaritalStatus.Location = New System.Drawing.Point(15, 178)
        Me.LblMaritalStatus.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblMaritalStatus.Name = "LblMaritalStatus"
        Me.LblMaritalStatus.Size = New System.Drawing.Size(76, 13)
        Me.LblMaritalStatus.TabIndex = 6
        Me.LblMaritalStatus.Text = "LblMaritalStatus"
        Me.LblGender.Location = New System.Drawing.Point(15, 154)
        Me.LblGender.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblGender.Name = "LblGender"
        Me.LblGender.Size = New System.Drawing.Size(48, 13)
        Me.LblGender.TabIndex = 5
        Me.LblGender.Text = "LblGender"
        Me.LblOthername.Location = New System.Drawing.Point(15, 128)
        Me.LblOthername.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblOthername.Name = "LblOthername"
        Me.LblOthername.Size = New System.Drawing.Size(67, 13)
        Me.LblOthername.TabIndex = 4
        Me.LblOthername.Text = "LblOthername"
        Me.LblFirstname.Location = New System.Drawing.Point(15, 103)
        Me.LblFirstname.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblFirstname.Name = "LblFirstname"
        Me.LblFirstname.Size = New System.Drawing.Size(60, 13)
        Me.LblFirstname.TabIndex = 3
        Me.LblFirstname.Text = "LblFirstname"
        Me.LblSurname.Location = New System.Drawing.Point(15, 79)
        Me.LblSurname.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblSurname.Name = "LblSurname"
        Me.LblSurname.Size = New System.Drawing.Size(55, 13)
        Me.LblSurname.TabIndex = 2
        Me.LblSurname.Text = "LblSurname"
        Me.LblSalutation.Location = New System.Drawing.Point(15, 54)
        Me.LblSalutation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblSalutation.Name = "LblSalutation"
        Me.LblSalutation.Size = New System.Drawing.Size(61, 13)
        Me.LblSalutation.TabIndex = 1
        Me.LblSalutation.Text = "LblSalutation"
        Me.LblPrincipal.Location = New System.Drawing.Point(15, 28)
        Me.LblPrincipal.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblPrincipal.Name = "LblPrincipal"
        Me.LblPrincipal.Size = New System.Drawing.Size(52, 13)
        Me.LblPrincipal.TabIndex = 0
        Me.LblPrincipal.Text = "LblPrincipal"
        Me.PgIndividual2.Controls.Add(Me.GroupControlEmployer)
        Me.PgIndividual2.Controls.Add(Me.GroupControlTaxIndividual)
        Me.PgIndividual2.DescriptionText = "Please Fill In the Details of Individual"
        Me.PgIndividual2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PgIndividual2.Name = "PgIndividual2"
        Me.PgIndividual2.Size = New System.Drawing.Size(775, 628)
        Me.PgIndividual2.Text = "Fund Amla Individual Page"
        Me.GroupControlEmployer.Controls.Add(Me.TxtOtherBusinessDetails)
        Me.GroupControlEmployer.Controls.Add(Me.LblOtherBusinessDetails)
        Me.GroupControlEmployer.Controls.Add(Me.CmbEmployerCity)
        Me.GroupControlEmployer.Controls.Add(Me.LblEmployerName)
        Me.GroupControlEmployer.Controls.Add(Me.CmbEmployerState)
        Me.GroupControlEmployer.Controls.Add(Me.LblEmployerNatureOfBusiness)
        Me.GroupControlEmployer.Controls.Add(Me.CmbEmployerCountry)
        Me.GroupControlEmployer.Controls.Add(Me.LblEmployerBusinessDetails)
        Me.GroupControlEmployer.Controls.Add(Me.CmbEmployerBusinessDetails)
        Me.GroupControlEmployer.Controls.Add(Me.LblEmployerAddress)
        Me.GroupControlEmployer.Controls.Add(Me.TxtEmployerFax)
        Me.GroupControlEmployer.Controls.Add(Me.LblEmployerPostcode)
        Me.GroupControlEmployer.Controls.Add(Me.TxtEmployerContact)
        Me.GroupControlEmployer.Controls.Add(Me.LblEmployerCountry)
        Me.GroupControlEmployer.Controls.Add(Me.TxtEmployerYearEmployed)
        Me.GroupControlEmployer.Controls.Add(Me.LblEmployerState)
        Me.GroupControlEmployer.Controls.Add(Me.TxtEmployerDesignation)
        Me.GroupControlEmployer.Controls.Add(Me.LblEmployerCity)
        Me.GroupControlEmployer.Controls.Add(Me.TxtEmployerPostcode)
        Me.GroupControlEmployer.Controls.Add(Me.LblEmployerDesignation)
        Me.GroupControlEmployer.Controls.Add(Me.TxtEmployerAddress)
        Me.GroupControlEmployer.Controls.Add(Me.LblEmployerYearEmployed)
        Me.GroupControlEmployer.Controls.Add(Me.TxtEmployerNatureOfBusiness)
        Me.GroupControlEmployer.Controls.Add(Me.LblEmployerContact)
        Me.GroupControlEmployer.Controls.Add(Me.TxtEmployerName)
        Me.GroupControlEmployer.Controls.Add(Me.LblEmployerFax)
        Me.GroupControlEmployer.Location = New System.Drawing.Point(3, 318)
        Me.GroupControlEmployer.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControlEmployer.Name = "GroupControlEmployer"
        Me.GroupControlEmployer.Size = New System.Drawing.Size(761, 238)
        Me.GroupControlEmployer.TabIndex = 1
        Me.GroupControlEmployer.Text = "GroupControlEmployer"
        Me.TxtOtherBusinessDetails.Location = New System.Drawing.Point(175, 108)
        Me.TxtOtherBusinessDetails.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtOtherBusinessDetails.Name = "TxtOtherBusinessDetails"
        Me.TxtOtherBusinessDetails.Size = New System.Drawing.Size(209, 20)
        Me.TxtOtherBusinessDetails.TabIndex = 5
        Me.LblOtherBusinessDetails.Location = New System.Drawing.Point(12, 110)
        Me.LblOtherBusinessDetails.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblOtherBusinessDetails.Name = "LblOtherBusinessDetails"
        Me.LblOtherBusinessDetails.Size = New System.Drawing.Size(114, 13)
        Me.LblOtherBusinessDetails.TabIndex = 130
        Me.LblOtherBusinessDetails.Text = "LblOtherBusinessDetails"
        Me.CmbEmployerCity.Location = New System.Drawing.Point(568, 60)
        Me.CmbEmployerCity.Name = "CmbEmployerCity"
        Me.CmbEmployerCity.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEmployerCity.Properties.AcceptEditorTextAsNewValue = DevExpress.Utils.DefaultBoolean.[True]
        Me.CmbEmployerCity.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEmployerCity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbEmployerCity.Properties.DropDownRows = 8
        Me.CmbEmployerCity.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbEmployerCity.Properties.HotTrackItems = False
        Me.CmbEmployerCity.Properties.NullText = ""
        Me.CmbEmployerCity.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbEmployerCity.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbEmployerCity.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbEmployerCity.Size = New System.Drawing.Size(171, 20)
        Me.CmbEmployerCity.TabIndex = 10
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.dvpIndividual2.SetValidationRule(Me.CmbEmployerCity, ConditionValidationRule8)
        Me.LblEmployerName.Location = New System.Drawing.Point(12, 37)
        Me.LblEmployerName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblEmployerName.Name = "LblEmployerName"
        Me.LblEmployerName.Size = New System.Drawing.Size(84, 13)
        Me.LblEmployerName.TabIndex = 118
        Me.LblEmployerName.Text = "LblEmployerName"
        Me.CmbEmployerState.Location = New System.Drawing.Point(568, 35)
        Me.CmbEmployerState.Name = "CmbEmployerState"
        Me.CmbEmployerState.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEmployerState.Properties.AcceptEditorTextAsNewValue = DevExpress.Utils.DefaultBoolean.[True]
        Me.CmbEmployerState.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEmployerState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbEmployerState.Properties.DropDownRows = 8
        Me.CmbEmployerState.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbEmployerState.Properties.HotTrackItems = False
        Me.CmbEmployerState.Properties.NullText = ""
        Me.CmbEmployerState.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbEmployerState.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbEmployerState.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbEmployerState.Size = New System.Drawing.Size(171, 20)
        Me.CmbEmployerState.TabIndex = 9
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.dvpIndividual2.SetValidationRule(Me.CmbEmployerState, ConditionValidationRule9)
        Me.LblEmployerNatureOfBusiness.Location = New System.Drawing.Point(12, 63)
        Me.LblEmployerNatureOfBusiness.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblEmployerNatureOfBusiness.Name = "LblEmployerNatureOfBusiness"
        Me.LblEmployerNatureOfBusiness.Size = New System.Drawing.Size(143, 13)
        Me.LblEmployerNatureOfBusiness.TabIndex = 119
        Me.LblEmployerNatureOfBusiness.Text = "LblEmployerNatureOfBusiness"
        Me.CmbEmployerCountry.Location = New System.Drawing.Point(175, 184)
        Me.CmbEmployerCountry.Name = "CmbEmployerCountry"
        Me.CmbEmployerCountry.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEmployerCountry.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEmployerCountry.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbEmployerCountry.Properties.DropDownRows = 8
        Me.CmbEmployerCountry.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbEmployerCountry.Properties.HotTrackItems = False
        Me.CmbEmployerCountry.Properties.NullText = ""
        Me.CmbEmployerCountry.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbEmployerCountry.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbEmployerCountry.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbEmployerCountry.Size = New System.Drawing.Size(209, 20)
        Me.CmbEmployerCountry.TabIndex = 8
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule10.ErrorText = "This value is not valid"
        Me.dvpIndividual2.SetValidationRule(Me.CmbEmployerCountry, ConditionValidationRule10)
        Me.LblEmployerBusinessDetails.Location = New System.Drawing.Point(12, 86)
        Me.LblEmployerBusinessDetails.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblEmployerBusinessDetails.Name = "LblEmployerBusinessDetails"
        Me.LblEmployerBusinessDetails.Size = New System.Drawing.Size(130, 13)
        Me.LblEmployerBusinessDetails.TabIndex = 120
        Me.LblEmployerBusinessDetails.Text = "LblEmployerBusinessDetails"
        Me.CmbEmployerBusinessDetails.Location = New System.Drawing.Point(175, 84)
        Me.CmbEmployerBusinessDetails.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbEmployerBusinessDetails.Name = "CmbEmployerBusinessDetails"
        Me.CmbEmployerBusinessDetails.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEmployerBusinessDetails.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEmployerBusinessDetails.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.CmbEmployerBusinessDetails.Properties.Items.AddRange(New Object() {"Public", "Private", "Others"})
        Me.CmbEmployerBusinessDetails.Size = New System.Drawing.Size(209, 20)
        Me.CmbEmployerBusinessDetails.TabIndex = 4
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule11.ErrorText = "This value is not valid"
        Me.dvpIndividual2.SetValidationRule(Me.CmbEmployerBusinessDetails, ConditionValidationRule11)
        Me.LblEmployerAddress.Location = New System.Drawing.Point(12, 136)
        Me.LblEmployerAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblEmployerAddress.Name = "LblEmployerAddress"
        Me.LblEmployerAddress.Size = New System.Drawing.Size(96, 13)
        Me.LblEmployerAddress.TabIndex = 121
        Me.LblEmployerAddress.Text = "LblEmployerAddress"
        Me.TxtEmployerFax.Location = New System.Drawing.Point(568, 158)
        Me.TxtEmployerFax.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtEmployerFax.Name = "TxtEmployerFax"
        Me.TxtEmployerFax.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtEmployerFax.Properties.Appearance.Options.UseBackColor = True
        Me.TxtEmployerFax.Size = New System.Drawing.Size(171, 20)
        Me.TxtEmployerFax.TabIndex = 14
        Me.LblEmployerPostcode.Location = New System.Drawing.Point(12, 161)
        Me.LblEmployerPostcode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblEmployerPostcode.Name = "LblEmployerPostcode"
        Me.LblEmployerPostcode.Size = New System.Drawing.Size(101, 13)
        Me.LblEmployerPostcode.TabIndex = 122
        Me.LblEmployerPostcode.Text = "LblEmployerPostcode"
        Me.TxtEmployerContact.Location = New System.Drawing.Point(568, 133)
        Me.TxtEmployerContact.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtEmployerContact.Name = "TxtEmployerContact"
        Me.TxtEmployerContact.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtEmployerContact.Properties.Appearance.Options.UseBackColor = True
        Me.TxtEmployerContact.Size = New System.Drawing.Size(171, 20)
        Me.TxtEmployerContact.TabIndex = 13
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "This value is not valid"
        Me.dvpIndividual2.SetValidationRule(Me.TxtEmployerContact, ConditionValidationRule12)
        Me.LblEmployerCountry.Location = New System.Drawing.Point(12, 186)
        Me.LblEmployerCountry.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblEmployerCountry.Name = "LblEmployerCountry"
        Me.LblEmployerCountry.Size = New System.Drawing.Size(96, 13)
        Me.LblEmployerCountry.TabIndex = 123
        Me.LblEmployerCountry.Text = "LblEmployerCountry"
        Me.TxtEmployerYearEmployed.Location = New System.Drawing.Point(568, 108)
        Me.TxtEmployerYearEmployed.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtEmployerYearEmployed.Name = "TxtEmployerYearEmployed"
        Me.TxtEmployerYearEmployed.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtEmployerYearEmployed.Properties.Appearance.Options.UseBackColor = True
        Me.TxtEmployerYearEmployed.Size = New System.Drawing.Size(171, 20)
        Me.TxtEmployerYearEmployed.TabIndex = 12
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule13.ErrorText = "This value is not valid"
        Me.dvpIndividual2.SetValidationRule(Me.TxtEmployerYearEmployed, ConditionValidationRule13)
        Me.LblEmployerState.Location = New System.Drawing.Point(415, 37)
        Me.LblEmployerState.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblEmployerState.Name = "LblEmployerState"
        Me.LblEmployerState.Size = New System.Drawing.Size(83, 13)
        Me.LblEmployerState.TabIndex = 124
        Me.LblEmployerState.Text = "LblEmployerState"
        Me.TxtEmployerDesignation.Location = New System.Drawing.Point(568, 84)
        Me.TxtEmployerDesignation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtEmployerDesignation.Name = "TxtEmployerDesignation"
        Me.TxtEmployerDesignation.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtEmployerDesignation.Properties.Appearance.Options.UseBackColor = True
        Me.TxtEmployerDesignation.Size = New System.Drawing.Size(171, 20)
        Me.TxtEmployerDesignation.TabIndex = 11
        ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule14.ErrorText = "This value is not valid"
        Me.dvpIndividual2.SetValidationRule(Me.TxtEmployerDesignation, ConditionValidationRule14)
        Me.LblEmployerCity.Location = New System.Drawing.Point(415, 63)
        Me.LblEmployerCity.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblEmployerCity.Name = "LblEmployerCity"
        Me.LblEmployerCity.Size = New System.Drawing.Size(76, 13)
        Me.LblEmployerCity.TabIndex = 125
        Me.LblEmployerCity.Text = "LblEmployerCity"
        Me.TxtEmployerPostcode.Location = New System.Drawing.Point(175, 158)
        Me.TxtEmployerPostcode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtEmployerPostcode.Name = "TxtEmployerPostcode"
        Me.TxtEmployerPostcode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtEmployerPostcode.Properties.Appearance.Options.UseBackColor = True
        Me.TxtEmployerPostcode.Size = New System.Drawing.Size(209, 20)
        Me.TxtEmployerPostcode.TabIndex = 7
        ConditionValidationRule15.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule15.ErrorText = "This value is not valid"
        Me.dvpIndividual2.SetValidationRule(Me.TxtEmployerPostcode, ConditionValidationRule15)
        Me.LblEmployerDesignation.Location = New System.Drawing.Point(415, 86)
        Me.LblEmployerDesignation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblEmployerDesignation.Name = "LblEmployerDesignation"
        Me.LblEmployerDesignation.Size = New System.Drawing.Size(113, 13)
        Me.LblEmployerDesignation.TabIndex = 126
        Me.LblEmployerDesignation.Text = "LblEmployerDesignation"
        Me.TxtEmployerAddress.Location = New System.Drawing.Point(175, 133)
        Me.TxtEmployerAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtEmployerAddress.Name = "TxtEmployerAddress"
        Me.TxtEmployerAddress.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtEmployerAddress.Properties.Appearance.Options.UseBackColor = True
        Me.TxtEmployerAddress.Size = New System.Drawing.Size(209, 20)
        Me.TxtEmployerAddress.TabIndex = 6
        ConditionValidationRule16.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule16.ErrorText = "This value is not valid"
        Me.dvpIndividual2.SetValidationRule(Me.TxtEmployerAddress, ConditionValidationRule16)
        Me.LblEmployerYearEmployed.Location = New System.Drawing.Point(415, 110)
        Me.LblEmployerYearEmployed.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblEmployerYearEmployed.Name = "LblEmployerYearEmployed"
        Me.LblEmployerYearEmployed.Size = New System.Drawing.Size(125, 13)
        Me.LblEmployerYearEmployed.TabIndex = 127
        Me.LblEmployerYearEmployed.Text = "LblEmployerYearEmployed"
        Me.TxtEmployerNatureOfBusiness.Location = New System.Drawing.Point(175, 60)
        Me.TxtEmployerNatureOfBusiness.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtEmployerNatureOfBusiness.Name = "TxtEmployerNatureOfBusiness"
        Me.TxtEmployerNatureOfBusiness.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtEmployerNatureOfBusiness.Properties.Appearance.Options.UseBackColor = True
        Me.TxtEmployerNatureOfBusiness.Size = New System.Drawing.Size(209, 20)
        Me.TxtEmployerNatureOfBusiness.TabIndex = 3
        ConditionValidationRule17.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule17.ErrorText = "This value is not valid"
        Me.dvpIndividual2.SetValidationRule(Me.TxtEmployerNatureOfBusiness, ConditionValidationRule17)
        Me.LblEmployerContact.Location = New System.Drawing.Point(415, 136)
        Me.LblEmployerContact.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblEmployerContact.Name = "LblEmployerContact"
        Me.LblEmployerContact.Size = New System.Drawing.Size(95, 13)
        Me.LblEmployerContact.TabIndex = 128
        Me.LblEmployerContact.Text = "LblEmployerContact"
        Me.TxtEmployerName.Location = New System.Drawing.Point(175, 35)
        Me.TxtEmployerName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtEmployerName.Name = "TxtEmployerName"
        Me.TxtEmployerName.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtEmployerName.Properties.Appearance.Options.UseBackColor = True
        Me.TxtEmployerName.Size = New System.Drawing.Size(209, 20)
        Me.TxtEmployerName.TabIndex = 2
        ConditionValidationRule18.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule18.ErrorText = "This value is not valid"
        Me.dvpIndividual2.SetValidationRule(Me.TxtEmployerName, ConditionValidationRule18)
        Me.LblEmployerFax.Location = New System.Drawing.Point(415, 161)
        Me.LblEmployerFax.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblEmployerFax.Name = "LblEmployerFax"
        Me.LblEmployerFax.Size = New System.Drawing.Size(75, 13)
        Me.LblEmployerFax.TabIndex = 129
        Me.LblEmployerFax.Text = "LblEmployerFax"

    End Sub

End Class
