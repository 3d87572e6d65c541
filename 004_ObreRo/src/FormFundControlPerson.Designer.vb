<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFundControlPerson
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LblFundCode = New DevExpress.XtraEditors.LabelControl()
        Me.CmbFundCode = New FendarenControls.FendarenLookUpEdit()
        Me.LblPrincipal = New DevExpress.XtraEditors.LabelControl()
        Me.TxtPrincipal = New DevExpress.XtraEditors.TextEdit()
        Me.LblControlPerson = New DevExpress.XtraEditors.LabelControl()
        Me.TxtControlPerson = New DevExpress.XtraEditors.TextEdit()
        Me.LblSalutation = New DevExpress.XtraEditors.LabelControl()
        Me.CmbSalutation = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblSurname = New DevExpress.XtraEditors.LabelControl()
        Me.TxtSurname = New DevExpress.XtraEditors.TextEdit()
        Me.LblFirstname = New DevExpress.XtraEditors.LabelControl()
        Me.TxtFirstname = New DevExpress.XtraEditors.TextEdit()
        Me.LblOthername = New DevExpress.XtraEditors.LabelControl()
        Me.TxtOthername = New DevExpress.XtraEditors.TextEdit()
        Me.LblGender = New DevExpress.XtraEditors.LabelControl()
        Me.CmbGender = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblMaritalStatus = New DevExpress.XtraEditors.LabelControl()
        Me.CmbMaritalStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblRace = New DevExpress.XtraEditors.LabelControl()
        Me.CmbRace = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblNationality = New DevExpress.XtraEditors.LabelControl()
        Me.CMBNationality = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblDob = New DevExpress.XtraEditors.LabelControl()
        Me.dtDob = New DevExpress.XtraEditors.DateEdit()
        Me.LblReligion = New DevExpress.XtraEditors.LabelControl()
        Me.CmbReligion = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblICPassport = New DevExpress.XtraEditors.LabelControl()
        Me.TxtICPassport = New DevExpress.XtraEditors.TextEdit()
        Me.LblBirthCountry = New DevExpress.XtraEditors.LabelControl()
        Me.CmbBirthCountry = New FendarenControls.FendarenLookUpEdit()
        Me.LblBirthTown = New DevExpress.XtraEditors.LabelControl()
        Me.CmbBirthTown = New FendarenControls.FendarenLookUpEdit()
        Me.LblOccupation = New DevExpress.XtraEditors.LabelControl()
        Me.CmbOccupation = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblSourceIncome = New DevExpress.XtraEditors.LabelControl()
        Me.cmbSourceIncome = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblAnnualIncome = New DevExpress.XtraEditors.LabelControl()
        Me.CmbAnnualIncome = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblIncomeTaxNumber = New DevExpress.XtraEditors.LabelControl()
        Me.TxtIncomeTaxNumber = New DevExpress.XtraEditors.TextEdit()
        Me.LblTel = New DevExpress.XtraEditors.LabelControl()
        Me.TxtTel = New DevExpress.XtraEditors.TextEdit()
        Me.LblMobile = New DevExpress.XtraEditors.LabelControl()
        Me.TxtMobile = New DevExpress.XtraEditors.TextEdit()
        Me.LblEmail = New DevExpress.XtraEditors.LabelControl()
        Me.TxtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.LblAddress = New DevExpress.XtraEditors.LabelControl()
        Me.TxtAddress = New DevExpress.XtraEditors.TextEdit()
        Me.LblPostcode = New DevExpress.XtraEditors.LabelControl()
        Me.TxtPostcode = New DevExpress.XtraEditors.TextEdit()
        Me.LblCountry = New DevExpress.XtraEditors.LabelControl()
        Me.CmbCountry = New FendarenControls.FendarenLookUpEdit()
        Me.LblState = New DevExpress.XtraEditors.LabelControl()
        Me.CmbState = New FendarenControls.FendarenLookUpEdit()
        Me.LblCity = New DevExpress.XtraEditors.LabelControl()
        Me.CmbCity = New FendarenControls.FendarenLookUpEdit()
        Me.LblMailingAddress = New DevExpress.XtraEditors.LabelControl()
        Me.TxtMailingAddress = New DevExpress.XtraEditors.TextEdit()
        Me.LblMailingPostcode = New DevExpress.XtraEditors.LabelControl()
        Me.TxtMailingPostcode = New DevExpress.XtraEditors.TextEdit()
        Me.LblMailCountry = New DevExpress.XtraEditors.LabelControl()
        Me.CMBMailCountry = New FendarenControls.FendarenLookUpEdit()
        Me.LblMailState = New DevExpress.XtraEditors.LabelControl()
        Me.CmbMailState = New FendarenControls.FendarenLookUpEdit()
        Me.LblMailCity = New DevExpress.XtraEditors.LabelControl()
        Me.CmbMailCity = New FendarenControls.FendarenLookUpEdit()
        Me.LblDepartment = New DevExpress.XtraEditors.LabelControl()
        Me.TxtDepartment = New DevExpress.XtraEditors.TextEdit()
        Me.LblDesignation = New DevExpress.XtraEditors.LabelControl()
        Me.TxtDesignation = New DevExpress.XtraEditors.TextEdit()
        Me.LblPLPCP = New DevExpress.XtraEditors.LabelControl()
        Me.CmbPLPCP = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblPTCP = New DevExpress.XtraEditors.LabelControl()
        Me.CmbPTCP = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblPLACP = New DevExpress.XtraEditors.LabelControl()
        Me.CmbPLACP = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblTaxDeclare = New DevExpress.XtraEditors.LabelControl()
        Me.CmbTaxDeclare = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblLegalName = New DevExpress.XtraEditors.LabelControl()
        Me.TxtLegalName = New DevExpress.XtraEditors.TextEdit()
        Me.LblRelatedName = New DevExpress.XtraEditors.LabelControl()
        Me.TxtRelatedName = New DevExpress.XtraEditors.TextEdit()
        Me.LblRelatedRelationship = New DevExpress.XtraEditors.LabelControl()
        Me.CmbRelatedRelationship = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        Me.LblFundCode.Location = New System.Drawing.Point(12, 15)
        Me.LblFundCode.Name = "LblFundCode"
        Me.LblFundCode.Size = New System.Drawing.Size(120, 13)
        Me.LblFundCode.Text = "Fund Code"
        Me.CmbFundCode.Enabled = False
        Me.CmbFundCode.Location = New System.Drawing.Point(142, 12)
        Me.CmbFundCode.Name = "CmbFundCode"
        Me.CmbFundCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbFundCode.Properties.NullText = ""
        Me.CmbFundCode.Size = New System.Drawing.Size(290, 20)
        Me.CmbFundCode.TabIndex = 0
        Me.LblPrincipal.Location = New System.Drawing.Point(12, 43)
        Me.LblPrincipal.Name = "LblPrincipal"
        Me.LblPrincipal.Size = New System.Drawing.Size(120, 13)
        Me.LblPrincipal.Text = "Principal Code"
        Me.TxtPrincipal.Enabled = False
        Me.TxtPrincipal.Location = New System.Drawing.Point(142, 40)
        Me.TxtPrincipal.Name = "TxtPrincipal"
        Me.TxtPrincipal.Size = New System.Drawing.Size(290, 20)
        Me.TxtPrincipal.TabIndex = 1
        Me.LblControlPerson.Location = New System.Drawing.Point(12, 71)
        Me.LblControlPerson.Name = "LblControlPerson"
        Me.LblControlPerson.Size = New System.Drawing.Size(120, 13)
        Me.LblControlPerson.Text = "Control Person Code"
        Me.TxtControlPerson.Location = New System.Drawing.Point(142, 68)
        Me.TxtControlPerson.Name = "TxtControlPerson"
        Me.TxtControlPerson.Size = New System.Drawing.Size(290, 20)
        Me.TxtControlPerson.TabIndex = 2
        Me.LblSalutation.Location = New System.Drawing.Point(12, 99)
        Me.LblSalutation.Name = "LblSalutation"
        Me.LblSalutation.Size = New System.Drawing.Size(120, 13)
        Me.LblSalutation.Text = "Salutation"
        Me.CmbSalutation.Location = New System.Drawing.Point(142, 96)
        Me.CmbSalutation.Name = "CmbSalutation"
        Me.CmbSalutation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbSalutation.Properties.Items.AddRange(New Object() {"Mrs", "Ms", "Mr", "Sir", "Dr", "Dato", "Datin", "Datuk", "Dato’"})
        Me.CmbSalutation.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbSalutation.Size = New System.Drawing.Size(290, 20)
        Me.CmbSalutation.TabIndex = 3
        Me.LblSurname.Location = New System.Drawing.Point(12, 127)
        Me.LblSurname.Name = "LblSurname"
        Me.LblSurname.Size = New System.Drawing.Size(120, 13)
        Me.LblSurname.Text = "Surname"
        Me.TxtSurname.Location = New System.Drawing.Point(142, 124)
        Me.TxtSurname.Name = "TxtSurname"
        Me.TxtSurname.Size = New System.Drawing.Size(290, 20)
        Me.TxtSurname.TabIndex = 4
        Me.LblFirstname.Location = New System.Drawing.Point(12, 155)
        Me.LblFirstname.Name = "LblFirstname"
        Me.LblFirstname.Size = New System.Drawing.Size(120, 13)
        Me.LblFirstname.Text = "First Name"
        Me.TxtFirstname.Location = New System.Drawing.Point(142, 152)
        Me.TxtFirstname.Name = "TxtFirstname"
        Me.TxtFirstname.Size = New System.Drawing.Size(290, 20)
        Me.TxtFirstname.TabIndex = 5
        Me.LblOthername.Location = New System.Drawing.Point(12, 183)
        Me.LblOthername.Name = "LblOthername"
        Me.LblOthername.Size = New System.Drawing.Size(120, 13)
        Me.LblOthername.Text = "Other Name"
        Me.TxtOthername.Location = New System.Drawing.Point(142, 180)
        Me.TxtOthername.Name = "TxtOthername"
        Me.TxtOthername.Size = New System.Drawing.Size(290, 20)
        Me.TxtOthername.TabIndex = 6
        Me.LblGender.Location = New System.Drawing.Point(12, 211)
        Me.LblGender.Name = "LblGender"
        Me.LblGender.Size = New System.Drawing.Size(120, 13)
        Me.LblGender.Text = "Gender"
        Me.CmbGender.Location = New System.Drawing.Point(142, 208)
        Me.CmbGender.Name = "CmbGender"
        Me.CmbGender.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbGender.Properties.Items.AddRange(New Object() {"Male", "Female"})
        Me.CmbGender.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbGender.Size = New System.Drawing.Size(290, 20)
        Me.CmbGender.TabIndex = 7
        Me.LblMaritalStatus.Location = New System.Drawing.Point(12, 239)
        Me.LblMaritalStatus.Name = "LblMaritalStatus"
        Me.LblMaritalStatus.Size = New System.Drawing.Size(120, 13)
        Me.LblMaritalStatus.Text = "Marital Status"
        Me.CmbMaritalStatus.Location = New System.Drawing.Point(142, 236)
        Me.CmbMaritalStatus.Name = "CmbMaritalStatus"
        Me.CmbMaritalStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbMaritalStatus.Properties.Items.AddRange(New Object() {"Single", "Married", "Others"})
        Me.CmbMaritalStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbMaritalStatus.Size = New System.Drawing.Size(290, 20)
        Me.CmbMaritalStatus.TabIndex = 8
        Me.LblRace.Location = New System.Drawing.Point(12, 267)
        Me.LblRace.Name = "LblRace"
        Me.LblRace.Size = New System.Drawing.Size(120, 13)
        Me.LblRace.Text = "Race"
        Me.CmbRace.Location = New System.Drawing.Point(142, 264)
        Me.CmbRace.Name = "CmbRace"
        Me.CmbRace.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbRace.Properties.Items.AddRange(New Object() {"Malay", "Chinese", "Indian", "Others"})
        Me.CmbRace.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbRace.Size = New System.Drawing.Size(290, 20)
        Me.CmbRace.TabIndex = 9
        Me.LblNationality.Location = New System.Drawing.Point(12, 295)
        Me.LblNationality.Name = "LblNationality"
        Me.LblNationality.Size = New System.Drawing.Size(120, 13)
        Me.LblNationality.Text = "Nationality"
        Me.CMBNationality.Location = New System.Drawing.Point(142, 292)
        Me.CMBNationality.Name = "CMBNationality"
        Me.CMBNationality.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBNationality.Properties.Items.AddRange(New Object() {"Malaysia, Bumiputera", "Malaysian, Non Bumiputera", "Non Malaysian", "Others(US Citizen/Resident/Permanent Resident/Green Card Holder)"})
        Me.CMBNationality.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CMBNationality.Size = New System.Drawing.Size(290, 20)
        Me.CMBNationality.TabIndex = 10
        Me.LblDob.Location = New System.Drawing.Point(12, 323)
        Me.LblDob.Name = "LblDob"
        Me.LblDob.Size = New System.Drawing.Size(120, 13)
        Me.LblDob.Text = "Date of Birth"
        Me.dtDob.Location = New System.Drawing.Point(142, 320)
        Me.dtDob.Name = "dtDob"
        Me.dtDob.EditValue = Nothing
        Me.dtDob.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDob.Size = New System.Drawing.Size(290, 20)
        Me.dtDob.TabIndex = 11
        Me.LblReligion.Location = New System.Drawing.Point(12, 351)
        Me.LblReligion.Name = "LblReligion"
        Me.LblReligion.Size = New System.Drawing.Size(120, 13)
        Me.LblReligion.Text = "Religion"
        Me.CmbReligion.Location = New System.Drawing.Point(142, 348)
        Me.CmbReligion.Name = "CmbReligion"
        Me.CmbReligion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbReligion.Properties.Items.AddRange(New Object() {"Islam", "Buddhist", "Christian", "Hindu", "Others"})
        Me.CmbReligion.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbReligion.Size = New System.Drawing.Size(290, 20)
        Me.CmbReligion.TabIndex = 12
        Me.LblICPassport.Location = New System.Drawing.Point(12, 379)
        Me.LblICPassport.Name = "LblICPassport"
        Me.LblICPassport.Size = New System.Drawing.Size(120, 13)
        Me.LblICPassport.Text = "IC / Passport No."
        Me.TxtICPassport.Location = New System.Drawing.Point(142, 376)
        Me.TxtICPassport.Name = "TxtICPassport"
        Me.TxtICPassport.Size = New System.Drawing.Size(290, 20)
        Me.TxtICPassport.TabIndex = 13
        Me.LblBirthCountry.Location = New System.Drawing.Point(12, 407)
        Me.LblBirthCountry.Name = "LblBirthCountry"
        Me.LblBirthCountry.Size = New System.Drawing.Size(120, 13)
        Me.LblBirthCountry.Text = "Country of Birth"
        Me.CmbBirthCountry.Location = New System.Drawing.Point(142, 404)
        Me.CmbBirthCountry.Name = "CmbBirthCountry"
        Me.CmbBirthCountry.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbBirthCountry.Properties.NullText = ""
        Me.CmbBirthCountry.Size = New System.Drawing.Size(290, 20)
        Me.CmbBirthCountry.TabIndex = 14
        Me.LblBirthTown.Location = New System.Drawing.Point(12, 435)
        Me.LblBirthTown.Name = "LblBirthTown"
        Me.LblBirthTown.Size = New System.Drawing.Size(120, 13)
        Me.LblBirthTown.Text = "Town of Birth"
        Me.CmbBirthTown.Location = New System.Drawing.Point(142, 432)
        Me.CmbBirthTown.Name = "CmbBirthTown"
        Me.CmbBirthTown.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbBirthTown.Properties.NullText = ""
        Me.CmbBirthTown.Size = New System.Drawing.Size(290, 20)
        Me.CmbBirthTown.TabIndex = 15
        Me.LblOccupation.Location = New System.Drawing.Point(12, 463)
        Me.LblOccupation.Name = "LblOccupation"
        Me.LblOccupation.Size = New System.Drawing.Size(120, 13)
        Me.LblOccupation.Text = "Occupation"
        Me.CmbOccupation.Location = New System.Drawing.Point(142, 460)
        Me.CmbOccupation.Name = "CmbOccupation"
        Me.CmbOccupation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbOccupation.Properties.Items.AddRange(New Object() {"Student", "Clerical", "Executive", "Managerial", "Sr Management", "Director", "Businessman", "Housewife", "Pensioner", "Professional(Dr/Lawyers/Engineer)", "Others"})
        Me.CmbOccupation.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbOccupation.Size = New System.Drawing.Size(290, 20)
        Me.CmbOccupation.TabIndex = 16
        Me.LblSourceIncome.Location = New System.Drawing.Point(12, 491)
        Me.LblSourceIncome.Name = "LblSourceIncome"
        Me.LblSourceIncome.Size = New System.Drawing.Size(120, 13)
        Me.LblSourceIncome.Text = "Source of Income"
        Me.cmbSourceIncome.Location = New System.Drawing.Point(142, 488)
        Me.cmbSourceIncome.Name = "cmbSourceIncome"
        Me.cmbSourceIncome.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSourceIncome.Properties.Items.AddRange(New Object() {"Business", "Investment", "Employment", "Savings", "Inheritance", "Others"})
        Me.cmbSourceIncome.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSourceIncome.Size = New System.Drawing.Size(290, 20)
        Me.cmbSourceIncome.TabIndex = 17
        Me.LblAnnualIncome.Location = New System.Drawing.Point(12, 519)
        Me.LblAnnualIncome.Name = "LblAnnualIncome"
        Me.LblAnnualIncome.Size = New System.Drawing.Size(120, 13)
        Me.LblAnnualIncome.Text = "Annual Income"
        Me.CmbAnnualIncome.Location = New System.Drawing.Point(142, 516)
        Me.CmbAnnualIncome.Name = "CmbAnnualIncome"
        Me.CmbAnnualIncome.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbAnnualIncome.Properties.Items.AddRange(New Object() {"Up to RM50,000", "RM50,001 to RM100,000", "RM100,001 to RM300,000", "Above RM300,000"})
        Me.CmbAnnualIncome.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbAnnualIncome.Size = New System.Drawing.Size(290, 20)
        Me.CmbAnnualIncome.TabIndex = 18
        Me.LblIncomeTaxNumber.Location = New System.Drawing.Point(12, 547)
        Me.LblIncomeTaxNumber.Name = "LblIncomeTaxNumber"
        Me.LblIncomeTaxNumber.Size = New System.Drawing.Size(120, 13)
        Me.LblIncomeTaxNumber.Text = "Income Tax No."
        Me.TxtIncomeTaxNumber.Location = New System.Drawing.Point(142, 544)
        Me.TxtIncomeTaxNumber.Name = "TxtIncomeTaxNumber"
        Me.TxtIncomeTaxNumber.Size = New System.Drawing.Size(290, 20)
        Me.TxtIncomeTaxNumber.TabIndex = 19
        Me.LblTel.Location = New System.Drawing.Point(12, 575)
        Me.LblTel.Name = "LblTel"
        Me.LblTel.Size = New System.Drawing.Size(120, 13)
        Me.LblTel.Text = "Telephone"
        Me.TxtTel.Location = New System.Drawing.Point(142, 572)
        Me.TxtTel.Name = "TxtTel"
        Me.TxtTel.Size = New System.Drawing.Size(290, 20)
        Me.TxtTel.TabIndex = 20
        Me.LblMobile.Location = New System.Drawing.Point(452, 15)
        Me.LblMobile.Name = "LblMobile"
        Me.LblMobile.Size = New System.Drawing.Size(120, 13)
        Me.LblMobile.Text = "Mobile"
        Me.TxtMobile.Location = New System.Drawing.Point(582, 12)
        Me.TxtMobile.Name = "TxtMobile"
        Me.TxtMobile.Size = New System.Drawing.Size(290, 20)
        Me.TxtMobile.TabIndex = 21
        Me.LblEmail.Location = New System.Drawing.Point(452, 43)
        Me.LblEmail.Name = "LblEmail"
        Me.LblEmail.Size = New System.Drawing.Size(120, 13)
        Me.LblEmail.Text = "Email"
        Me.TxtEmail.Location = New System.Drawing.Point(582, 40)
        Me.TxtEmail.Name = "TxtEmail"
        Me.TxtEmail.Size = New System.Drawing.Size(290, 20)
        Me.TxtEmail.TabIndex = 22
        Me.LblAddress.Location = New System.Drawing.Point(452, 71)
        Me.LblAddress.Name = "LblAddress"
        Me.LblAddress.Size = New System.Drawing.Size(120, 13)
        Me.LblAddress.Text = "Address"
        Me.TxtAddress.Location = New System.Drawing.Point(582, 68)
        Me.TxtAddress.Name = "TxtAddress"
        Me.TxtAddress.Size = New System.Drawing.Size(290, 20)
        Me.TxtAddress.TabIndex = 23
        Me.LblPostcode.Location = New System.Drawing.Point(452, 99)
        Me.LblPostcode.Name = "LblPostcode"
        Me.LblPostcode.Size = New System.Drawing.Size(120, 13)
        Me.LblPostcode.Text = "Postcode"
        Me.TxtPostcode.Location = New System.Drawing.Point(582, 96)
        Me.TxtPostcode.Name = "TxtPostcode"
        Me.TxtPostcode.Size = New System.Drawing.Size(290, 20)
        Me.TxtPostcode.TabIndex = 24
        Me.LblCountry.Location = New System.Drawing.Point(452, 127)
        Me.LblCountry.Name = "LblCountry"
        Me.LblCountry.Size = New System.Drawing.Size(120, 13)
        Me.LblCountry.Text = "Country"
        Me.CmbCountry.Location = New System.Drawing.Point(582, 124)
        Me.CmbCountry.Name = "CmbCountry"
        Me.CmbCountry.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbCountry.Properties.NullText = ""
        Me.CmbCountry.Size = New System.Drawing.Size(290, 20)
        Me.CmbCountry.TabIndex = 25
        Me.LblState.Location = New System.Drawing.Point(452, 155)
        Me.LblState.Name = "LblState"
        Me.LblState.Size = New System.Drawing.Size(120, 13)
        Me.LblState.Text = "State"
        Me.CmbState.Location = New System.Drawing.Point(582, 152)
        Me.CmbState.Name = "CmbState"
        Me.CmbState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbState.Properties.NullText = ""
        Me.CmbState.Size = New System.Drawing.Size(290, 20)
        Me.CmbState.TabIndex = 26
        Me.LblCity.Location = New System.Drawing.Point(452, 183)
        Me.LblCity.Name = "LblCity"
        Me.LblCity.Size = New System.Drawing.Size(120, 13)
        Me.LblCity.Text = "City"
        Me.CmbCity.Location = New System.Drawing.Point(582, 180)
        Me.CmbCity.Name = "CmbCity"
        Me.CmbCity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbCity.Properties.NullText = ""
        Me.CmbCity.Size = New System.Drawing.Size(290, 20)
        Me.CmbCity.TabIndex = 27
        Me.LblMailingAddress.Location = New System.Drawing.Point(452, 211)
        Me.LblMailingAddress.Name = "LblMailingAddress"
        Me.LblMailingAddress.Size = New System.Drawing.Size(120, 13)
        Me.LblMailingAddress.Text = "Mailing Address"
        Me.TxtMailingAddress.Location = New System.Drawing.Point(582, 208)
        Me.TxtMailingAddress.Name = "TxtMailingAddress"
        Me.TxtMailingAddress.Size = New System.Drawing.Size(290, 20)
        Me.TxtMailingAddress.TabIndex = 28
        Me.LblMailingPostcode.Location = New System.Drawing.Point(452, 239)
        Me.LblMailingPostcode.Name = "LblMailingPostcode"
        Me.LblMailingPostcode.Size = New System.Drawing.Size(120, 13)
        Me.LblMailingPostcode.Text = "Mailing Postcode"
        Me.TxtMailingPostcode.Location = New System.Drawing.Point(582, 236)
        Me.TxtMailingPostcode.Name = "TxtMailingPostcode"
        Me.TxtMailingPostcode.Size = New System.Drawing.Size(290, 20)
        Me.TxtMailingPostcode.TabIndex = 29
        Me.LblMailCountry.Location = New System.Drawing.Point(452, 267)
        Me.LblMailCountry.Name = "LblMailCountry"
        Me.LblMailCountry.Size = New System.Drawing.Size(120, 13)
        Me.LblMailCountry.Text = "Mailing Country"
        Me.CMBMailCountry.Location = New System.Drawing.Point(582, 264)
        Me.CMBMailCountry.Name = "CMBMailCountry"
        Me.CMBMailCountry.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CMBMailCountry.Properties.NullText = ""
        Me.CMBMailCountry.Size = New System.Drawing.Size(290, 20)
        Me.CMBMailCountry.TabIndex = 30
        Me.LblMailState.Location = New System.Drawing.Point(452, 295)
        Me.LblMailState.Name = "LblMailState"
        Me.LblMailState.Size = New System.Drawing.Size(120, 13)
        Me.LblMailState.Text = "Mailing State"
        Me.CmbMailState.Location = New System.Drawing.Point(582, 292)
        Me.CmbMailState.Name = "CmbMailState"
        Me.CmbMailState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbMailState.Properties.NullText = ""
        Me.CmbMailState.Size = New System.Drawing.Size(290, 20)
        Me.CmbMailState.TabIndex = 31
        Me.LblMailCity.Location = New System.Drawing.Point(452, 323)
        Me.LblMailCity.Name = "LblMailCity"
        Me.LblMailCity.Size = New System.Drawing.Size(120, 13)
        Me.LblMailCity.Text = "Mailing City"
        Me.CmbMailCity.Location = New System.Drawing.Point(582, 320)
        Me.CmbMailCity.Name = "CmbMailCity"
        Me.CmbMailCity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbMailCity.Properties.NullText = ""
        Me.CmbMailCity.Size = New System.Drawing.Size(290, 20)
        Me.CmbMailCity.TabIndex = 32
        Me.LblDepartment.Location = New System.Drawing.Point(452, 351)
        Me.LblDepartment.Name = "LblDepartment"
        Me.LblDepartment.Size = New System.Drawing.Size(120, 13)
        Me.LblDepartment.Text = "Department"
        Me.TxtDepartment.Location = New System.Drawing.Point(582, 348)
        Me.TxtDepartment.Name = "TxtDepartment"
        Me.TxtDepartment.Size = New System.Drawing.Size(290, 20)
        Me.TxtDepartment.TabIndex = 33
        Me.LblDesignation.Location = New System.Drawing.Point(452, 379)
        Me.LblDesignation.Name = "LblDesignation"
        Me.LblDesignation.Size = New System.Drawing.Size(120, 13)
        Me.LblDesignation.Text = "Designation"
        Me.TxtDesignation.Location = New System.Drawing.Point(582, 376)
        Me.TxtDesignation.Name = "TxtDesignation"
        Me.TxtDesignation.Size = New System.Drawing.Size(290, 20)
        Me.TxtDesignation.TabIndex = 34
        Me.LblPLPCP.Location = New System.Drawing.Point(452, 407)
        Me.LblPLPCP.Name = "LblPLPCP"
        Me.LblPLPCP.Size = New System.Drawing.Size(120, 13)
        Me.LblPLPCP.Text = "Control PLP"
        Me.CmbPLPCP.Location = New System.Drawing.Point(582, 404)
        Me.CmbPLPCP.Name = "CmbPLPCP"
        Me.CmbPLPCP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbPLPCP.Properties.Items.AddRange(New Object() {"Yes", "No"})
        Me.CmbPLPCP.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbPLPCP.Size = New System.Drawing.Size(290, 20)
        Me.CmbPLPCP.TabIndex = 35
        Me.LblPTCP.Location = New System.Drawing.Point(452, 435)
        Me.LblPTCP.Name = "LblPTCP"
        Me.LblPTCP.Size = New System.Drawing.Size(120, 13)
        Me.LblPTCP.Text = "Control PT"
        Me.CmbPTCP.Location = New System.Drawing.Point(582, 432)
        Me.CmbPTCP.Name = "CmbPTCP"
        Me.CmbPTCP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbPTCP.Properties.Items.AddRange(New Object() {"Yes", "No"})
        Me.CmbPTCP.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbPTCP.Size = New System.Drawing.Size(290, 20)
        Me.CmbPTCP.TabIndex = 36
        Me.LblPLACP.Location = New System.Drawing.Point(452, 463)
        Me.LblPLACP.Name = "LblPLACP"
        Me.LblPLACP.Size = New System.Drawing.Size(120, 13)
        Me.LblPLACP.Text = "Control PLA"
        Me.CmbPLACP.Location = New System.Drawing.Point(582, 460)
        Me.CmbPLACP.Name = "CmbPLACP"
        Me.CmbPLACP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbPLACP.Properties.Items.AddRange(New Object() {"Yes", "No"})
        Me.CmbPLACP.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbPLACP.Size = New System.Drawing.Size(290, 20)
        Me.CmbPLACP.TabIndex = 37
        Me.LblTaxDeclare.Location = New System.Drawing.Point(452, 491)
        Me.LblTaxDeclare.Name = "LblTaxDeclare"
        Me.LblTaxDeclare.Size = New System.Drawing.Size(120, 13)
        Me.LblTaxDeclare.Text = "Tax Declaration"
        Me.CmbTaxDeclare.Location = New System.Drawing.Point(582, 488)
        Me.CmbTaxDeclare.Name = "CmbTaxDeclare"
        Me.CmbTaxDeclare.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbTaxDeclare.Properties.Items.AddRange(New Object() {"Tax resident of Malaysia and do not have tax residency with other countries", "Tax resident of Malaysia and have tax residency with other countries", "Not tax resident of Malaysia and do not have tax residency with other countries", "Not tax resident of Malaysia and have tax residency with other countries"})
        Me.CmbTaxDeclare.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbTaxDeclare.Size = New System.Drawing.Size(290, 20)
        Me.CmbTaxDeclare.TabIndex = 38
        Me.LblLegalName.Location = New System.Drawing.Point(452, 519)
        Me.LblLegalName.Name = "LblLegalName"
        Me.LblLegalName.Size = New System.Drawing.Size(120, 13)
        Me.LblLegalName.Text = "Relevant Legal Name"
        Me.TxtLegalName.Location = New System.Drawing.Point(582, 516)
        Me.TxtLegalName.Name = "TxtLegalName"
        Me.TxtLegalName.Size = New System.Drawing.Size(290, 20)
        Me.TxtLegalName.TabIndex = 39
        Me.LblRelatedName.Location = New System.Drawing.Point(452, 547)
        Me.LblRelatedName.Name = "LblRelatedName"
        Me.LblRelatedName.Size = New System.Drawing.Size(120, 13)
        Me.LblRelatedName.Text = "Related Name"
        Me.TxtRelatedName.Location = New System.Drawing.Point(582, 544)
        Me.TxtRelatedName.Name = "TxtRelatedName"
        Me.TxtRelatedName.Size = New System.Drawing.Size(290, 20)
        Me.TxtRelatedName.TabIndex = 40
        Me.LblRelatedRelationship.Location = New System.Drawing.Point(452, 575)
        Me.LblRelatedRelationship.Name = "LblRelatedRelationship"
        Me.LblRelatedRelationship.Size = New System.Drawing.Size(120, 13)
        Me.LblRelatedRelationship.Text = "Relationship"
        Me.CmbRelatedRelationship.Location = New System.Drawing.Point(582, 572)
        Me.CmbRelatedRelationship.Name = "CmbRelatedRelationship"
        Me.CmbRelatedRelationship.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbRelatedRelationship.Properties.Items.AddRange(New Object() {"Spouse", "Parent", "Friend", "Other"})
        Me.CmbRelatedRelationship.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbRelatedRelationship.Size = New System.Drawing.Size(290, 20)
        Me.CmbRelatedRelationship.TabIndex = 41
        Me.BtnSave.Location = New System.Drawing.Point(662, 610)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(100, 28)
        Me.BtnSave.TabIndex = 42
        Me.BtnSave.Text = "Save"
        Me.BtnCancel.Location = New System.Drawing.Point(772, 610)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(100, 28)
        Me.BtnCancel.TabIndex = 43
        Me.BtnCancel.Text = "Cancel"
        '
        'FormFundControlPerson
        '
        Me.AcceptButton = Me.BtnSave
        Me.CancelButton = Me.BtnCancel
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 650)
        Me.Controls.Add(Me.LblFundCode)
        Me.Controls.Add(Me.CmbFundCode)
        Me.Controls.Add(Me.LblPrincipal)
        Me.Controls.Add(Me.TxtPrincipal)
        Me.Controls.Add(Me.LblControlPerson)
        Me.Controls.Add(Me.TxtControlPerson)
        Me.Controls.Add(Me.LblSalutation)
        Me.Controls.Add(Me.CmbSalutation)
        Me.Controls.Add(Me.LblSurname)
        Me.Controls.Add(Me.TxtSurname)
        Me.Controls.Add(Me.LblFirstname)
        Me.Controls.Add(Me.TxtFirstname)
        Me.Controls.Add(Me.LblOthername)
        Me.Controls.Add(Me.TxtOthername)
        Me.Controls.Add(Me.LblGender)
        Me.Controls.Add(Me.CmbGender)
        Me.Controls.Add(Me.LblMaritalStatus)
        Me.Controls.Add(Me.CmbMaritalStatus)
        Me.Controls.Add(Me.LblRace)
        Me.Controls.Add(Me.CmbRace)
        Me.Controls.Add(Me.LblNationality)
        Me.Controls.Add(Me.CMBNationality)
        Me.Controls.Add(Me.LblDob)
        Me.Controls.Add(Me.dtDob)
        Me.Controls.Add(Me.LblReligion)
        Me.Controls.Add(Me.CmbReligion)
        Me.Controls.Add(Me.LblICPassport)
        Me.Controls.Add(Me.TxtICPassport)
        Me.Controls.Add(Me.LblBirthCountry)
        Me.Controls.Add(Me.CmbBirthCountry)
        Me.Controls.Add(Me.LblBirthTown)
        Me.Controls.Add(Me.CmbBirthTown)
        Me.Controls.Add(Me.LblOccupation)
        Me.Controls.Add(Me.CmbOccupation)
        Me.Controls.Add(Me.LblSourceIncome)
        Me.Controls.Add(Me.cmbSourceIncome)
        Me.Controls.Add(Me.LblAnnualIncome)
        Me.Controls.Add(Me.CmbAnnualIncome)
        Me.Controls.Add(Me.LblIncomeTaxNumber)
        Me.Controls.Add(Me.TxtIncomeTaxNumber)
        Me.Controls.Add(Me.LblTel)
        Me.Controls.Add(Me.TxtTel)
        Me.Controls.Add(Me.LblMobile)
        Me.Controls.Add(Me.TxtMobile)
        Me.Controls.Add(Me.LblEmail)
        Me.Controls.Add(Me.TxtEmail)
        Me.Controls.Add(Me.LblAddress)
        Me.Controls.Add(Me.TxtAddress)
        Me.Controls.Add(Me.LblPostcode)
        Me.Controls.Add(Me.TxtPostcode)
        Me.Controls.Add(Me.LblCountry)
        Me.Controls.Add(Me.CmbCountry)
        Me.Controls.Add(Me.LblState)
        Me.Controls.Add(Me.CmbState)
        Me.Controls.Add(Me.LblCity)
        Me.Controls.Add(Me.CmbCity)
        Me.Controls.Add(Me.LblMailingAddress)
        Me.Controls.Add(Me.TxtMailingAddress)
        Me.Controls.Add(Me.LblMailingPostcode)
        Me.Controls.Add(Me.TxtMailingPostcode)
        Me.Controls.Add(Me.LblMailCountry)
        Me.Controls.Add(Me.CMBMailCountry)
        Me.Controls.Add(Me.LblMailState)
        Me.Controls.Add(Me.CmbMailState)
        Me.Controls.Add(Me.LblMailCity)
        Me.Controls.Add(Me.CmbMailCity)
        Me.Controls.Add(Me.LblDepartment)
        Me.Controls.Add(Me.TxtDepartment)
        Me.Controls.Add(Me.LblDesignation)
        Me.Controls.Add(Me.TxtDesignation)
        Me.Controls.Add(Me.LblPLPCP)
        Me.Controls.Add(Me.CmbPLPCP)
        Me.Controls.Add(Me.LblPTCP)
        Me.Controls.Add(Me.CmbPTCP)
        Me.Controls.Add(Me.LblPLACP)
        Me.Controls.Add(Me.CmbPLACP)
        Me.Controls.Add(Me.LblTaxDeclare)
        Me.Controls.Add(Me.CmbTaxDeclare)
        Me.Controls.Add(Me.LblLegalName)
        Me.Controls.Add(Me.TxtLegalName)
        Me.Controls.Add(Me.LblRelatedName)
        Me.Controls.Add(Me.TxtRelatedName)
        Me.Controls.Add(Me.LblRelatedRelationship)
        Me.Controls.Add(Me.CmbRelatedRelationship)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.BtnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormFundControlPerson"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "AMLA Control Person"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblFundCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbFundCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LblPrincipal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtPrincipal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblControlPerson As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtControlPerson As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblSalutation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbSalutation As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LblSurname As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtSurname As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblFirstname As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtFirstname As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblOthername As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtOthername As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblGender As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbGender As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LblMaritalStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbMaritalStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LblRace As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbRace As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LblNationality As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CMBNationality As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LblDob As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDob As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LblReligion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbReligion As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LblICPassport As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtICPassport As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblBirthCountry As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbBirthCountry As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LblBirthTown As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbBirthTown As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LblOccupation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbOccupation As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LblSourceIncome As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbSourceIncome As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LblAnnualIncome As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbAnnualIncome As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LblIncomeTaxNumber As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtIncomeTaxNumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblTel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtTel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblMobile As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtMobile As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblEmail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblAddress As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtAddress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblPostcode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtPostcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblCountry As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbCountry As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LblState As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbState As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LblCity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbCity As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LblMailingAddress As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtMailingAddress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblMailingPostcode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtMailingPostcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblMailCountry As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CMBMailCountry As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LblMailState As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbMailState As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LblMailCity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbMailCity As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LblDepartment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtDepartment As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblDesignation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtDesignation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblPLPCP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbPLPCP As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LblPTCP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbPTCP As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LblPLACP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbPLACP As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LblTaxDeclare As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbTaxDeclare As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LblLegalName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtLegalName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblRelatedName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtRelatedName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblRelatedRelationship As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbRelatedRelationship As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnCancel As DevExpress.XtraEditors.SimpleButton
End Class
