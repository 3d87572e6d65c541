Partial Class FormFundPrincipal
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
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
        '
        'GroupControlTaxIndividual
        '
        Me.GroupControlTaxIndividual.Controls.Add(Me.TextBox2)
        Me.GroupControlTaxIndividual.Controls.Add(Me.GridControl1)
        Me.GroupControlTaxIndividual.Controls.Add(Me.CmbTaxDeclare)
        Me.GroupControlTaxIndividual.Controls.Add(Me.LblTaxDeclareIndividual)
        Me.GroupControlTaxIndividual.Location = New System.Drawing.Point(0, 0)
        Me.GroupControlTaxIndividual.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControlTaxIndividual.Name = "GroupControlTaxIndividual"
        Me.GroupControlTaxIndividual.Size = New System.Drawing.Size(777, 313)
        Me.GroupControlTaxIndividual.TabIndex = 0
        Me.GroupControlTaxIndividual.Text = "GroupControlTaxIndividual"
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Location = New System.Drawing.Point(12, 56)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(561, 14)
        Me.TextBox2.TabIndex = 120
        Me.TextBox2.Text = "Please complete the following table if you choose the 2nd or 4th option from Tax " &
    "Declaration list above."
        '
        'GridControl1
        '
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl1.Location = New System.Drawing.Point(3, 77)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cmbReasonLookup})
        Me.GridControl1.Size = New System.Drawing.Size(761, 224)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gcFundCode, Me.gcPrincipal, Me.gcControlPerson, Me.gcCountry, Me.gcTIN, Me.gcReason, Me.gcReasonDetails})
        Me.GridView1.DetailHeight = 284
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'gcFundCode
        '
        Me.gcFundCode.Caption = "FundCode"
        Me.gcFundCode.FieldName = "qFundCode"
        Me.gcFundCode.MinWidth = 21
        Me.gcFundCode.Name = "gcFundCode"
        Me.gcFundCode.Visible = True
        Me.gcFundCode.VisibleIndex = 0
        Me.gcFundCode.Width = 81
        '
        'gcPrincipal
        '
        Me.gcPrincipal.Caption = "Principal"
        Me.gcPrincipal.FieldName = "Principal"
        Me.gcPrincipal.MinWidth = 21
        Me.gcPrincipal.Name = "gcPrincipal"
        Me.gcPrincipal.Visible = True
        Me.gcPrincipal.VisibleIndex = 1
        Me.gcPrincipal.Width = 81
        '
        'gcControlPerson
        '
        Me.gcControlPerson.Caption = "ControlPerson"
        Me.gcControlPerson.FieldName = "ControlPerson"
        Me.gcControlPerson.MinWidth = 21
        Me.gcControlPerson.Name = "gcControlPerson"
        Me.gcControlPerson.Visible = True
        Me.gcControlPerson.VisibleIndex = 2
        Me.gcControlPerson.Width = 81
        '
        'gcCountry
        '
        Me.gcCountry.Caption = "Country"
        Me.gcCountry.FieldName = "qCountryID"
        Me.gcCountry.MinWidth = 21
        Me.gcCountry.Name = "gcCountry"
        Me.gcCountry.Visible = True
        Me.gcCountry.VisibleIndex = 3
        Me.gcCountry.Width = 81
        '
        'gcTIN
        '
        Me.gcTIN.Caption = "TIN"
        Me.gcTIN.FieldName = "TIN"
        Me.gcTIN.MinWidth = 21
        Me.gcTIN.Name = "gcTIN"
        Me.gcTIN.Visible = True
        Me.gcTIN.VisibleIndex = 4
        Me.gcTIN.Width = 81
        '
        'gcReason
        '
        Me.gcReason.Caption = "Reason"
        Me.gcReason.ColumnEdit = Me.cmbReasonLookup
        Me.gcReason.FieldName = "Reason"
        Me.gcReason.MinWidth = 21
        Me.gcReason.Name = "gcReason"
        Me.gcReason.Visible = True
        Me.gcReason.VisibleIndex = 5
        Me.gcReason.Width = 81
        '
        'cmbReasonLookup
        '
        Me.cmbReasonLookup.AutoHeight = False
        Me.cmbReasonLookup.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbReasonLookup.Name = "cmbReasonLookup"
        '
        'gcReasonDetails
        '
        Me.gcReasonDetails.Caption = "ReasonDetails"
        Me.gcReasonDetails.FieldName = "ReasonDetails"
        Me.gcReasonDetails.MinWidth = 21
        Me.gcReasonDetails.Name = "gcReasonDetails"
        Me.gcReasonDetails.Visible = True
        Me.gcReasonDetails.VisibleIndex = 6
        Me.gcReasonDetails.Width = 81
        '
        'CmbTaxDeclare
        '
        Me.CmbTaxDeclare.Location = New System.Drawing.Point(166, 29)
        Me.CmbTaxDeclare.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbTaxDeclare.Name = "CmbTaxDeclare"
        Me.CmbTaxDeclare.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbTaxDeclare.Properties.Appearance.Options.UseBackColor = True
        Me.CmbTaxDeclare.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbTaxDeclare.Properties.Items.AddRange(New Object() {"Tax resident of Malaysia and do not have tax residency with other countries", "Tax resident of Malaysia and have tax residency with other countries", "Not tax resident of Malaysia and do not have tax residency with other countries", "Not tax resident of Malaysia and have tax residency with other countries"})
        Me.CmbTaxDeclare.Size = New System.Drawing.Size(597, 20)
        Me.CmbTaxDeclare.TabIndex = 0
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpIndividual2.SetValidationRule(Me.CmbTaxDeclare, ConditionValidationRule1)
        '
        'LblTaxDeclareIndividual
        '
        Me.LblTaxDeclareIndividual.Location = New System.Drawing.Point(12, 32)
        Me.LblTaxDeclareIndividual.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblTaxDeclareIndividual.Name = "LblTaxDeclareIndividual"
        Me.LblTaxDeclareIndividual.Size = New System.Drawing.Size(113, 13)
        Me.LblTaxDeclareIndividual.TabIndex = 0
        Me.LblTaxDeclareIndividual.Text = "LblTaxDeclareIndividual"
        '
        'PgIndividual3
        '
        Me.PgIndividual3.Controls.Add(Me.CheckEditJointApplicant)
        Me.PgIndividual3.Controls.Add(Me.GroupControlJointApplicant)
        Me.PgIndividual3.DescriptionText = "Please Fill In the Details of Joint Applicant"
        Me.PgIndividual3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PgIndividual3.Name = "PgIndividual3"
        Me.PgIndividual3.Size = New System.Drawing.Size(775, 628)
        Me.PgIndividual3.Text = "Fund Amla Joint Applicant Page"
        '
        'CheckEditJointApplicant
        '
        Me.CheckEditJointApplicant.Location = New System.Drawing.Point(11, 13)
        Me.CheckEditJointApplicant.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckEditJointApplicant.Name = "CheckEditJointApplicant"
        Me.CheckEditJointApplicant.Properties.Caption = "Add Joint Applicant"
        Me.CheckEditJointApplicant.Size = New System.Drawing.Size(145, 18)
        Me.CheckEditJointApplicant.TabIndex = 0
        '
        'GroupControlJointApplicant
        '
        Me.GroupControlJointApplicant.Controls.Add(Me.TxtOtherJASourceOfIncome)
        Me.GroupControlJointApplicant.Controls.Add(Me.LblOtherJASourceOfIncome)
        Me.GroupControlJointApplicant.Controls.Add(Me.TxtJointApplicantPrincipal)
        Me.GroupControlJointApplicant.Controls.Add(Me.LblJointApplicantPrincipal)
        Me.GroupControlJointApplicant.Controls.Add(Me.GroupControlJointApplicantMailingAdd)
        Me.GroupControlJointApplicant.Controls.Add(Me.GroupControlJointApplicantAdd)
        Me.GroupControlJointApplicant.Controls.Add(Me.CheckEditSameAddJointApplicant)
        Me.GroupControlJointApplicant.Controls.Add(Me.CmbJointApplicantSourceOfIncome)
        Me.GroupControlJointApplicant.Controls.Add(Me.CmbJointApplicantAnnualIncome)
        Me.GroupControlJointApplicant.Controls.Add(Me.CmbJointApplicantGender)
        Me.GroupControlJointApplicant.Controls.Add(Me.dtJointApplicantDOB)
        Me.GroupControlJointApplicant.Controls.Add(Me.CmbJointApplicantSalutation)
        Me.GroupControlJointApplicant.Controls.Add(Me.TxtJointApplicantEmail)
        Me.GroupControlJointApplicant.Controls.Add(Me.TxtJointApplicantContact)
        Me.GroupControlJointApplicant.Controls.Add(Me.TxtJointApplicantOccupation)
        Me.GroupControlJointApplicant.Controls.Add(Me.TxtJointApplicantRelation)
        Me.GroupControlJointApplicant.Controls.Add(Me.TxtJointApplicantICPassport)
        Me.GroupControlJointApplicant.Controls.Add(Me.TxtJointApplicantOthername)
        Me.GroupControlJointApplicant.Controls.Add(Me.TxtJointApplicantFirstname)
        Me.GroupControlJointApplicant.Controls.Add(Me.TxtJointApplicantSurname)
        Me.GroupControlJointApplicant.Controls.Add(Me.LblJointApplicantSourceOfIncome)
        Me.GroupControlJointApplicant.Controls.Add(Me.LblJointApplicantAnnualIncome)
        Me.GroupControlJointApplicant.Controls.Add(Me.LblJointApplicantEmail)
        Me.GroupControlJointApplicant.Controls.Add(Me.LblJointApplicantContact)
        Me.GroupControlJointApplicant.Controls.Add(Me.LblJointApplicantOccupation)
        Me.GroupControlJointApplicant.Controls.Add(Me.LblJointApplicantRelation)
        Me.GroupControlJointApplicant.Controls.Add(Me.LblJointApplicantGender)
        Me.GroupControlJointApplicant.Controls.Add(Me.LblJointApplicantDOB)
        Me.GroupControlJointApplicant.Controls.Add(Me.LblJointApplicantICPassport)
        Me.GroupControlJointApplicant.Controls.Add(Me.LblJointApplicantOthername)
        Me.GroupControlJointApplicant.Controls.Add(Me.LblJointApplicantFirstname)
        Me.GroupControlJointApplicant.Controls.Add(Me.LblJointApplicantSurname)
        Me.GroupControlJointApplicant.Controls.Add(Me.LblJointApplicantSalutation)
        Me.GroupControlJointApplicant.Location = New System.Drawing.Point(0, 37)
        Me.GroupControlJointApplicant.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControlJointApplicant.Name = "GroupControlJointApplicant"
        Me.GroupControlJointApplicant.Size = New System.Drawing.Size(777, 462)
        Me.GroupControlJointApplicant.TabIndex = 0
        Me.GroupControlJointApplicant.Text = "GroupControlJointApplicant"
        '
        'TxtOtherJASourceOfIncome
        '
        Me.TxtOtherJASourceOfIncome.Location = New System.Drawing.Point(592, 180)
        Me.TxtOtherJASourceOfIncome.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtOtherJASourceOfIncome.Name = "TxtOtherJASourceOfIncome"
        Me.TxtOtherJASourceOfIncome.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TxtOtherJASourceOfIncome.Properties.Appearance.Options.UseBackColor = True
        Me.TxtOtherJASourceOfIncome.Size = New System.Drawing.Size(171, 20)
        Me.TxtOtherJASourceOfIncome.TabIndex = 15
        '
        'LblOtherJASourceOfIncome
        '
        Me.LblOtherJASourceOfIncome.Location = New System.Drawing.Point(399, 182)
        Me.LblOtherJASourceOfIncome.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblOtherJASourceOfIncome.Name = "LblOtherJASourceOfIncome"
        Me.LblOtherJASourceOfIncome.Size = New System.Drawing.Size(133, 13)
        Me.LblOtherJASourceOfIncome.TabIndex = 116
        Me.LblOtherJASourceOfIncome.Text = "LblOtherJASourceOfIncome"
        '
        'TxtJointApplicantPrincipal
        '
        Me.TxtJointApplicantPrincipal.Location = New System.Drawing.Point(197, 26)
        Me.TxtJointApplicantPrincipal.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtJointApplicantPrincipal.Name = "TxtJointApplicantPrincipal"
        Me.TxtJointApplicantPrincipal.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtJointApplicantPrincipal.Properties.Appearance.Options.UseBackColor = True
        Me.TxtJointApplicantPrincipal.Size = New System.Drawing.Size(156, 20)
        Me.TxtJointApplicantPrincipal.TabIndex = 1
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpIndividual3.SetValidationRule(Me.TxtJointApplicantPrincipal, ConditionValidationRule2)
        '
        'LblJointApplicantPrincipal
        '
        Me.LblJointApplicantPrincipal.Location = New System.Drawing.Point(13, 28)
        Me.LblJointApplicantPrincipal.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblJointApplicantPrincipal.Name = "LblJointApplicantPrincipal"
        Me.LblJointApplicantPrincipal.Size = New System.Drawing.Size(119, 13)
        Me.LblJointApplicantPrincipal.TabIndex = 115
        Me.LblJointApplicantPrincipal.Text = "LblJointApplicantPrincipal"
        '
        'GroupControlJointApplicantMailingAdd
        '
        Me.GroupControlJointApplicantMailingAdd.Controls.Add(Me.CmbJointApplicantMailCity)
        Me.GroupControlJointApplicantMailingAdd.Controls.Add(Me.CmbJointApplicantMailState)
        Me.GroupControlJointApplicantMailingAdd.Controls.Add(Me.CmbJointApplicantMailCountry)
        Me.GroupControlJointApplicantMailingAdd.Controls.Add(Me.TxtJointApplicantMailPostcode)
        Me.GroupControlJointApplicantMailingAdd.Controls.Add(Me.TxtJointApplicantMailAddress)
        Me.GroupControlJointApplicantMailingAdd.Controls.Add(Me.LblJointApplicantMailCity)
        Me.GroupControlJointApplicantMailingAdd.Controls.Add(Me.LblJointApplicantMailState)
        Me.GroupControlJointApplicantMailingAdd.Controls.Add(Me.LblJointApplicantMailCountry)
        Me.GroupControlJointApplicantMailingAdd.Controls.Add(Me.LblJointApplicantMailPostcode)
        Me.GroupControlJointApplicantMailingAdd.Controls.Add(Me.LblJointApplicantMailAddress)
        Me.GroupControlJointApplicantMailingAdd.Location = New System.Drawing.Point(4, 268)
        Me.GroupControlJointApplicantMailingAdd.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControlJointApplicantMailingAdd.Name = "GroupControlJointApplicantMailingAdd"
        Me.GroupControlJointApplicantMailingAdd.Size = New System.Drawing.Size(380, 166)
        Me.GroupControlJointApplicantMailingAdd.TabIndex = 114
        Me.GroupControlJointApplicantMailingAdd.Text = "GroupControlJointApplicantMailingAdd"
        '
        'CmbJointApplicantMailCity
        '
        Me.CmbJointApplicantMailCity.Location = New System.Drawing.Point(153, 131)
        Me.CmbJointApplicantMailCity.Name = "CmbJointApplicantMailCity"
        Me.CmbJointApplicantMailCity.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbJointApplicantMailCity.Properties.AcceptEditorTextAsNewValue = DevExpress.Utils.DefaultBoolean.[True]
        Me.CmbJointApplicantMailCity.Properties.Appearance.Options.UseBackColor = True
        Me.CmbJointApplicantMailCity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbJointApplicantMailCity.Properties.DropDownRows = 8
        Me.CmbJointApplicantMailCity.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbJointApplicantMailCity.Properties.HotTrackItems = False
        Me.CmbJointApplicantMailCity.Properties.NullText = ""
        Me.CmbJointApplicantMailCity.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbJointApplicantMailCity.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbJointApplicantMailCity.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbJointApplicantMailCity.Size = New System.Drawing.Size(223, 20)
        Me.CmbJointApplicantMailCity.TabIndex = 21
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpIndividual3.SetValidationRule(Me.CmbJointApplicantMailCity, ConditionValidationRule3)
        '
        'CmbJointApplicantMailState
        '
        Me.CmbJointApplicantMailState.Location = New System.Drawing.Point(153, 105)
        Me.CmbJointApplicantMailState.Name = "CmbJointApplicantMailState"
        Me.CmbJointApplicantMailState.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbJointApplicantMailState.Properties.AcceptEditorTextAsNewValue = DevExpress.Utils.DefaultBoolean.[True]
        Me.CmbJointApplicantMailState.Properties.Appearance.Options.UseBackColor = True
        Me.CmbJointApplicantMailState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbJointApplicantMailState.Properties.DropDownRows = 8
        Me.CmbJointApplicantMailState.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbJointApplicantMailState.Properties.HotTrackItems = False
        Me.CmbJointApplicantMailState.Properties.NullText = ""
        Me.CmbJointApplicantMailState.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbJointApplicantMailState.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbJointApplicantMailState.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbJointApplicantMailState.Size = New System.Drawing.Size(223, 20)
        Me.CmbJointApplicantMailState.TabIndex = 20
        '
        'CmbJointApplicantMailCountry
        '
        Me.CmbJointApplicantMailCountry.Location = New System.Drawing.Point(153, 79)
        Me.CmbJointApplicantMailCountry.Name = "CmbJointApplicantMailCountry"
        Me.CmbJointApplicantMailCountry.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbJointApplicantMailCountry.Properties.Appearance.Options.UseBackColor = True
        Me.CmbJointApplicantMailCountry.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbJointApplicantMailCountry.Properties.DropDownRows = 8
        Me.CmbJointApplicantMailCountry.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbJointApplicantMailCountry.Properties.HotTrackItems = False
        Me.CmbJointApplicantMailCountry.Properties.NullText = ""
        Me.CmbJointApplicantMailCountry.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbJointApplicantMailCountry.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbJointApplicantMailCountry.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbJointApplicantMailCountry.Size = New System.Drawing.Size(223, 20)
        Me.CmbJointApplicantMailCountry.TabIndex = 19
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpIndividual3.SetValidationRule(Me.CmbJointApplicantMailCountry, ConditionValidationRule4)
        '
        'TxtJointApplicantMailPostcode
        '
        Me.TxtJointApplicantMailPostcode.Location = New System.Drawing.Point(153, 53)
        Me.TxtJointApplicantMailPostcode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtJointApplicantMailPostcode.Name = "TxtJointApplicantMailPostcode"
        Me.TxtJointApplicantMailPostcode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtJointApplicantMailPostcode.Properties.Appearance.Options.UseBackColor = True
        Me.TxtJointApplicantMailPostcode.Size = New System.Drawing.Size(223, 20)
        Me.TxtJointApplicantMailPostcode.TabIndex = 18
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.dvpIndividual3.SetValidationRule(Me.TxtJointApplicantMailPostcode, ConditionValidationRule5)
        '
        'TxtJointApplicantMailAddress
        '
        Me.TxtJointApplicantMailAddress.Location = New System.Drawing.Point(153, 24)
        Me.TxtJointApplicantMailAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtJointApplicantMailAddress.Name = "TxtJointApplicantMailAddress"
        Me.TxtJointApplicantMailAddress.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtJointApplicantMailAddress.Properties.Appearance.Options.UseBackColor = True
        Me.TxtJointApplicantMailAddress.Size = New System.Drawing.Size(223, 20)
        Me.TxtJointApplicantMailAddress.TabIndex = 17
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.dvpIndividual3.SetValidationRule(Me.TxtJointApplicantMailAddress, ConditionValidationRule6)
        '
        'LblJointApplicantMailCity
        '
        Me.LblJointApplicantMailCity.Location = New System.Drawing.Point(7, 133)
        Me.LblJointApplicantMailCity.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblJointApplicantMailCity.Name = "LblJointApplicantMailCity"
        Me.LblJointApplicantMailCity.Size = New System.Drawing.Size(117, 13)
        Me.LblJointApplicantMailCity.TabIndex = 9
        Me.LblJointApplicantMailCity.Text = "LblJointApplicantMailCity"
        '
        'LblJointApplicantMailState
        '
        Me.LblJointApplicantMailState.Location = New System.Drawing.Point(7, 107)
        Me.LblJointApplicantMailState.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblJointApplicantMailState.Name = "LblJointApplicantMailState"
        Me.LblJointApplicantMailState.Size = New System.Drawing.Size(124, 13)
        Me.LblJointApplicantMailState.TabIndex = 8
        Me.LblJointApplicantMailState.Text = "LblJointApplicantMailState"
        '
        'LblJointApplicantMailCountry
        '
        Me.LblJointApplicantMailCountry.Location = New System.Drawing.Point(7, 81)
        Me.LblJointApplicantMailCountry.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblJointApplicantMailCountry.Name = "LblJointApplicantMailCountry"
        Me.LblJointApplicantMailCountry.Size = New System.Drawing.Size(137, 13)
        Me.LblJointApplicantMailCountry.TabIndex = 7
        Me.LblJointApplicantMailCountry.Text = "LblJointApplicantMailCountry"
        '
        'LblJointApplicantMailPostcode
        '
        Me.LblJointApplicantMailPostcode.Location = New System.Drawing.Point(9, 55)
        Me.LblJointApplicantMailPostcode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblJointApplicantMailPostcode.Name = "LblJointApplicantMailPostcode"
        Me.LblJointApplicantMailPostcode.Size = New System.Drawing.Size(142, 13)
        Me.LblJointApplicantMailPostcode.TabIndex = 6
        Me.LblJointApplicantMailPostcode.Text = "LblJointApplicantMailPostcode"
        '
        'LblJointApplicantMailAddress
        '
        Me.LblJointApplicantMailAddress.Location = New System.Drawing.Point(7, 27)
        Me.LblJointApplicantMailAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblJointApplicantMailAddress.Name = "LblJointApplicantMailAddress"
        Me.LblJointApplicantMailAddress.Size = New System.Drawing.Size(137, 13)
        Me.LblJointApplicantMailAddress.TabIndex = 5
        Me.LblJointApplicantMailAddress.Text = "LblJointApplicantMailAddress"
        '
        'GroupControlJointApplicantAdd
        '
        Me.GroupControlJointApplicantAdd.Controls.Add(Me.CmbJointApplicantCity)
        Me.GroupControlJointApplicantAdd.Controls.Add(Me.CmbJointApplicantState)
        Me.GroupControlJointApplicantAdd.Controls.Add(Me.CmbJointApplicantCountry)
        Me.GroupControlJointApplicantAdd.Controls.Add(Me.TxtJointApplicantPostcode)
        Me.GroupControlJointApplicantAdd.Controls.Add(Me.TxtJointApplicantAddress)
        Me.GroupControlJointApplicantAdd.Controls.Add(Me.LblJointApplicantCity)
        Me.GroupControlJointApplicantAdd.Controls.Add(Me.LblJointApplicantState)
        Me.GroupControlJointApplicantAdd.Controls.Add(Me.LblJointApplicantCountry)
        Me.GroupControlJointApplicantAdd.Controls.Add(Me.LblJointApplicantPostcode)
        Me.GroupControlJointApplicantAdd.Controls.Add(Me.LblJointApplicantAddress)
        Me.GroupControlJointApplicantAdd.Location = New System.Drawing.Point(389, 268)
        Me.GroupControlJointApplicantAdd.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControlJointApplicantAdd.Name = "GroupControlJointApplicantAdd"
        Me.GroupControlJointApplicantAdd.Size = New System.Drawing.Size(384, 166)
        Me.GroupControlJointApplicantAdd.TabIndex = 113
        Me.GroupControlJointApplicantAdd.Text = "GroupControlJointApplicantAdd"
        '
        'CmbJointApplicantCity
        '
        Me.CmbJointApplicantCity.Location = New System.Drawing.Point(142, 131)
        Me.CmbJointApplicantCity.Name = "CmbJointApplicantCity"
        Me.CmbJointApplicantCity.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbJointApplicantCity.Properties.AcceptEditorTextAsNewValue = DevExpress.Utils.DefaultBoolean.[True]
        Me.CmbJointApplicantCity.Properties.Appearance.Options.UseBackColor = True
        Me.CmbJointApplicantCity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbJointApplicantCity.Properties.DropDownRows = 8
        Me.CmbJointApplicantCity.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbJointApplicantCity.Properties.HotTrackItems = False
        Me.CmbJointApplicantCity.Properties.NullText = ""
        Me.CmbJointApplicantCity.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbJointApplicantCity.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbJointApplicantCity.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbJointApplicantCity.Size = New System.Drawing.Size(231, 20)
        Me.CmbJointApplicantCity.TabIndex = 26
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.dvpIndividual3.SetValidationRule(Me.CmbJointApplicantCity, ConditionValidationRule7)
        '
        'CmbJointApplicantState
        '
        Me.CmbJointApplicantState.Location = New System.Drawing.Point(142, 105)
        Me.CmbJointApplicantState.Name = "CmbJointApplicantState"
        Me.CmbJointApplicantState.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbJointApplicantState.Properties.AcceptEditorTextAsNewValue = DevExpress.Utils.DefaultBoolean.[True]
        Me.CmbJointApplicantState.Properties.Appearance.Options.UseBackColor = True
        Me.CmbJointApplicantState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbJointApplicantState.Properties.DropDownRows = 8
        Me.CmbJointApplicantState.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbJointApplicantState.Properties.HotTrackItems = False
        Me.CmbJointApplicantState.Properties.NullText = ""
        Me.CmbJointApplicantState.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbJointApplicantState.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbJointApplicantState.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbJointApplicantState.Size = New System.Drawing.Size(231, 20)
        Me.CmbJointApplicantState.TabIndex = 25
        '
        'CmbJointApplicantCountry
        '
        Me.CmbJointApplicantCountry.Location = New System.Drawing.Point(142, 79)
        Me.CmbJointApplicantCountry.Name = "CmbJointApplicantCountry"
        Me.CmbJointApplicantCountry.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbJointApplicantCountry.Properties.Appearance.Options.UseBackColor = True
        Me.CmbJointApplicantCountry.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbJointApplicantCountry.Properties.DropDownRows = 8
        Me.CmbJointApplicantCountry.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbJointApplicantCountry.Properties.HotTrackItems = False
        Me.CmbJointApplicantCountry.Properties.NullText = ""
        Me.CmbJointApplicantCountry.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbJointApplicantCountry.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbJointApplicantCountry.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbJointApplicantCountry.Size = New System.Drawing.Size(231, 20)
        Me.CmbJointApplicantCountry.TabIndex = 24
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.dvpIndividual3.SetValidationRule(Me.CmbJointApplicantCountry, ConditionValidationRule8)
        '
        'TxtJointApplicantPostcode
        '
        Me.TxtJointApplicantPostcode.Location = New System.Drawing.Point(142, 53)
        Me.TxtJointApplicantPostcode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtJointApplicantPostcode.Name = "TxtJointApplicantPostcode"
        Me.TxtJointApplicantPostcode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtJointApplicantPostcode.Properties.Appearance.Options.UseBackColor = True
        Me.TxtJointApplicantPostcode.Size = New System.Drawing.Size(231, 20)
        Me.TxtJointApplicantPostcode.TabIndex = 23
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.dvpIndividual3.SetValidationRule(Me.TxtJointApplicantPostcode, ConditionValidationRule9)
        '
        'TxtJointApplicantAddress
        '
        Me.TxtJointApplicantAddress.Location = New System.Drawing.Point(142, 24)
        Me.TxtJointApplicantAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtJointApplicantAddress.Name = "TxtJointApplicantAddress"
        Me.TxtJointApplicantAddress.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtJointApplicantAddress.Properties.Appearance.Options.UseBackColor = True
        Me.TxtJointApplicantAddress.Size = New System.Drawing.Size(231, 20)
        Me.TxtJointApplicantAddress.TabIndex = 22
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule10.ErrorText = "This value is not valid"
        Me.dvpIndividual3.SetValidationRule(Me.TxtJointApplicantAddress, ConditionValidationRule10)
        '
        'LblJointApplicantCity
        '
        Me.LblJointApplicantCity.Location = New System.Drawing.Point(8, 133)
        Me.LblJointApplicantCity.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblJointApplicantCity.Name = "LblJointApplicantCity"
        Me.LblJointApplicantCity.Size = New System.Drawing.Size(99, 13)
        Me.LblJointApplicantCity.TabIndex = 4
        Me.LblJointApplicantCity.Text = "LblJointApplicantCity"
        '
        'LblJointApplicantState
        '
        Me.LblJointApplicantState.Location = New System.Drawing.Point(8, 107)
        Me.LblJointApplicantState.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblJointApplicantState.Name = "LblJointApplicantState"
        Me.LblJointApplicantState.Size = New System.Drawing.Size(106, 13)
        Me.LblJointApplicantState.TabIndex = 3
        Me.LblJointApplicantState.Text = "LblJointApplicantState"
        '
        'LblJointApplicantCountry
        '
        Me.LblJointApplicantCountry.Location = New System.Drawing.Point(8, 81)
        Me.LblJointApplicantCountry.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblJointApplicantCountry.Name = "LblJointApplicantCountry"
        Me.LblJointApplicantCountry.Size = New System.Drawing.Size(119, 13)
        Me.LblJointApplicantCountry.TabIndex = 2
        Me.LblJointApplicantCountry.Text = "LblJointApplicantCountry"
        '
        'LblJointApplicantPostcode
        '
        Me.LblJointApplicantPostcode.Location = New System.Drawing.Point(8, 55)
        Me.LblJointApplicantPostcode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblJointApplicantPostcode.Name = "LblJointApplicantPostcode"
        Me.LblJointApplicantPostcode.Size = New System.Drawing.Size(124, 13)
        Me.LblJointApplicantPostcode.TabIndex = 1
        Me.LblJointApplicantPostcode.Text = "LblJointApplicantPostcode"
        '
        'LblJointApplicantAddress
        '
        Me.LblJointApplicantAddress.Location = New System.Drawing.Point(8, 27)
        Me.LblJointApplicantAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblJointApplicantAddress.Name = "LblJointApplicantAddress"
        Me.LblJointApplicantAddress.Size = New System.Drawing.Size(119, 13)
        Me.LblJointApplicantAddress.TabIndex = 0
        Me.LblJointApplicantAddress.Text = "LblJointApplicantAddress"
        '
        'CheckEditSameAddJointApplicant
        '
        Me.CheckEditSameAddJointApplicant.Location = New System.Drawing.Point(389, 241)
        Me.CheckEditSameAddJointApplicant.Name = "CheckEditSameAddJointApplicant"
        Me.CheckEditSameAddJointApplicant.Properties.Caption = "Same as Mailing Address"
        Me.CheckEditSameAddJointApplicant.Size = New System.Drawing.Size(197, 18)
        Me.CheckEditSameAddJointApplicant.TabIndex = 16
        '
        'CmbJointApplicantSourceOfIncome
        '
        Me.CmbJointApplicantSourceOfIncome.Location = New System.Drawing.Point(592, 154)
        Me.CmbJointApplicantSourceOfIncome.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbJointApplicantSourceOfIncome.Name = "CmbJointApplicantSourceOfIncome"
        Me.CmbJointApplicantSourceOfIncome.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbJointApplicantSourceOfIncome.Properties.Appearance.Options.UseBackColor = True
        Me.CmbJointApplicantSourceOfIncome.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbJointApplicantSourceOfIncome.Properties.Items.AddRange(New Object() {"Business", "Investment", "Employment", "Savings", "Inheritance", "Others"})
        Me.CmbJointApplicantSourceOfIncome.Size = New System.Drawing.Size(171, 20)
        Me.CmbJointApplicantSourceOfIncome.TabIndex = 14
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule11.ErrorText = "This value is not valid"
        Me.dvpIndividual3.SetValidationRule(Me.CmbJointApplicantSourceOfIncome, ConditionValidationRule11)
        '
        'CmbJointApplicantAnnualIncome
        '
        Me.CmbJointApplicantAnnualIncome.Location = New System.Drawing.Point(592, 129)
        Me.CmbJointApplicantAnnualIncome.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbJointApplicantAnnualIncome.Name = "CmbJointApplicantAnnualIncome"
        Me.CmbJointApplicantAnnualIncome.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbJointApplicantAnnualIncome.Properties.Appearance.Options.UseBackColor = True
        Me.CmbJointApplicantAnnualIncome.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbJointApplicantAnnualIncome.Properties.Items.AddRange(New Object() {"Up to RM50,000", "RM50,001 to RM100,000", "RM100,001 to RM300,000", "Above RM300,000"})
        Me.CmbJointApplicantAnnualIncome.Size = New System.Drawing.Size(171, 20)
        Me.CmbJointApplicantAnnualIncome.TabIndex = 13
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "This value is not valid"
        Me.dvpIndividual3.SetValidationRule(Me.CmbJointApplicantAnnualIncome, ConditionValidationRule12)
        '
        'CmbJointApplicantGender
        '
        Me.CmbJointApplicantGender.Location = New System.Drawing.Point(592, 26)
        Me.CmbJointApplicantGender.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbJointApplicantGender.Name = "CmbJointApplicantGender"
        Me.CmbJointApplicantGender.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbJointApplicantGender.Properties.Appearance.Options.UseBackColor = True
        Me.CmbJointApplicantGender.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbJointApplicantGender.Properties.Items.AddRange(New Object() {"Male", "Female"})
        Me.CmbJointApplicantGender.Size = New System.Drawing.Size(171, 20)
        Me.CmbJointApplicantGender.TabIndex = 9
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule13.ErrorText = "This value is not valid"
        Me.dvpIndividual3.SetValidationRule(Me.CmbJointApplicantGender, ConditionValidationRule13)
        '
        'dtJointApplicantDOB
        '
        Me.dtJointApplicantDOB.EditValue = Nothing
        Me.dtJointApplicantDOB.Location = New System.Drawing.Point(197, 180)
        Me.dtJointApplicantDOB.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtJointApplicantDOB.Name = "dtJointApplicantDOB"
        Me.dtJointApplicantDOB.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtJointApplicantDOB.Properties.Appearance.Options.UseBackColor = True
        Me.dtJointApplicantDOB.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtJointApplicantDOB.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtJointApplicantDOB.Size = New System.Drawing.Size(156, 20)
        Me.dtJointApplicantDOB.TabIndex = 7
        ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule14.ErrorText = "This value is not valid"
        Me.dvpIndividual3.SetValidationRule(Me.dtJointApplicantDOB, ConditionValidationRule14)
        '
        'CmbJointApplicantSalutation
        '
        Me.CmbJointApplicantSalutation.Location = New System.Drawing.Point(197, 53)
        Me.CmbJointApplicantSalutation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbJointApplicantSalutation.Name = "CmbJointApplicantSalutation"
        Me.CmbJointApplicantSalutation.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbJointApplicantSalutation.Properties.Appearance.Options.UseBackColor = True
        Me.CmbJointApplicantSalutation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbJointApplicantSalutation.Properties.Items.AddRange(New Object() {"Mrs", "Ms", "Mr", "Sir", "Dr", "Dato", "Datin", "Datuk", "Dato’"})
        Me.CmbJointApplicantSalutation.Size = New System.Drawing.Size(156, 20)
        Me.CmbJointApplicantSalutation.TabIndex = 2
        ConditionValidationRule15.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule15.ErrorText = "This value is not valid"
        Me.dvpIndividual3.SetValidationRule(Me.CmbJointApplicantSalutation, ConditionValidationRule15)
        '
        'TxtJointApplicantEmail
        '
        Me.TxtJointApplicantEmail.Location = New System.Drawing.Point(592, 104)
    End Sub

End Class
