Partial Class FormFundPrincipal
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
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
        Me.GroupControlIndividual.Controls.Add(Me.LblBirthTown)
        Me.GroupControlIndividual.Controls.Add(Me.LblBirthCountry)
        Me.GroupControlIndividual.Controls.Add(Me.LblRace)
        Me.GroupControlIndividual.Controls.Add(Me.LblDOB)
        Me.GroupControlIndividual.Controls.Add(Me.LblMaritalStatus)
        Me.GroupControlIndividual.Controls.Add(Me.LblGender)
        Me.GroupControlIndividual.Controls.Add(Me.LblOthername)
        Me.GroupControlIndividual.Controls.Add(Me.LblFirstname)
        Me.GroupControlIndividual.Controls.Add(Me.LblSurname)
        Me.GroupControlIndividual.Controls.Add(Me.LblSalutation)
        Me.GroupControlIndividual.Controls.Add(Me.LblPrincipal)
        Me.GroupControlIndividual.Location = New System.Drawing.Point(3, 2)
        Me.GroupControlIndividual.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControlIndividual.Name = "GroupControlIndividual"
        Me.GroupControlIndividual.Size = New System.Drawing.Size(771, 556)
        Me.GroupControlIndividual.TabIndex = 0
        Me.GroupControlIndividual.Text = "GroupControlIndividual"
        '
        'TxtKwspCode
        '
        Me.TxtKwspCode.Location = New System.Drawing.Point(619, 225)
        Me.TxtKwspCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtKwspCode.Name = "TxtKwspCode"
        Me.TxtKwspCode.Size = New System.Drawing.Size(147, 20)
        Me.TxtKwspCode.TabIndex = 28
        '
        'LblKwspCode
        '
        Me.LblKwspCode.Location = New System.Drawing.Point(500, 228)
        Me.LblKwspCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblKwspCode.Name = "LblKwspCode"
        Me.LblKwspCode.Size = New System.Drawing.Size(63, 13)
        Me.LblKwspCode.TabIndex = 122
        Me.LblKwspCode.Text = "LblKwspCode"
        '
        'CmbOtherNationality
        '
        Me.CmbOtherNationality.Location = New System.Drawing.Point(357, 101)
        Me.CmbOtherNationality.Name = "CmbOtherNationality"
        Me.CmbOtherNationality.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CmbOtherNationality.Properties.Appearance.Options.UseBackColor = True
        Me.CmbOtherNationality.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbOtherNationality.Properties.DropDownRows = 8
        Me.CmbOtherNationality.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbOtherNationality.Properties.HotTrackItems = False
        Me.CmbOtherNationality.Properties.NullText = ""
        Me.CmbOtherNationality.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbOtherNationality.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbOtherNationality.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbOtherNationality.Size = New System.Drawing.Size(129, 20)
        Me.CmbOtherNationality.TabIndex = 13
        '
        'TxtOtherSourceOfIncome
        '
        Me.TxtOtherSourceOfIncome.Location = New System.Drawing.Point(619, 176)
        Me.TxtOtherSourceOfIncome.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtOtherSourceOfIncome.Name = "TxtOtherSourceOfIncome"
        Me.TxtOtherSourceOfIncome.Size = New System.Drawing.Size(147, 20)
        Me.TxtOtherSourceOfIncome.TabIndex = 26
        '
        'LblOtherSourceOfIncome
        '
        Me.LblOtherSourceOfIncome.Location = New System.Drawing.Point(500, 178)
        Me.LblOtherSourceOfIncome.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblOtherSourceOfIncome.Name = "LblOtherSourceOfIncome"
        Me.LblOtherSourceOfIncome.Size = New System.Drawing.Size(121, 13)
        Me.LblOtherSourceOfIncome.TabIndex = 121
        Me.LblOtherSourceOfIncome.Text = "LblOtherSourceOfIncome"
        '
        'TxtOtherOccupation
        '
        Me.TxtOtherOccupation.Location = New System.Drawing.Point(357, 225)
        Me.TxtOtherOccupation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtOtherOccupation.Name = "TxtOtherOccupation"
        Me.TxtOtherOccupation.Size = New System.Drawing.Size(129, 20)
        Me.TxtOtherOccupation.TabIndex = 18
        '
        'LblOtherOccupation
        '
        Me.LblOtherOccupation.Location = New System.Drawing.Point(254, 228)
        Me.LblOtherOccupation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblOtherOccupation.Name = "LblOtherOccupation"
        Me.LblOtherOccupation.Size = New System.Drawing.Size(95, 13)
        Me.LblOtherOccupation.TabIndex = 119
        Me.LblOtherOccupation.Text = "LblOtherOccupation"
        '
        'LblOtherNationality
        '
        Me.LblOtherNationality.Location = New System.Drawing.Point(254, 103)
        Me.LblOtherNationality.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblOtherNationality.Name = "LblOtherNationality"
        Me.LblOtherNationality.Size = New System.Drawing.Size(92, 13)
        Me.LblOtherNationality.TabIndex = 117
        Me.LblOtherNationality.Text = "LblOtherNationality"
        '
        'TxtOtherRace
        '
        Me.TxtOtherRace.Location = New System.Drawing.Point(357, 51)
        Me.TxtOtherRace.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtOtherRace.Name = "TxtOtherRace"
        Me.TxtOtherRace.Size = New System.Drawing.Size(129, 20)
        Me.TxtOtherRace.TabIndex = 11
        '
        'LblOtherRace
        '
        Me.LblOtherRace.Location = New System.Drawing.Point(254, 54)
        Me.LblOtherRace.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblOtherRace.Name = "LblOtherRace"
        Me.LblOtherRace.Size = New System.Drawing.Size(65, 13)
        Me.LblOtherRace.TabIndex = 115
        Me.LblOtherRace.Text = "LblOtherRace"
        '
        'TxtOtherMaritalStatus
        '
        Me.TxtOtherMaritalStatus.Location = New System.Drawing.Point(119, 201)
        Me.TxtOtherMaritalStatus.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtOtherMaritalStatus.Name = "TxtOtherMaritalStatus"
        Me.TxtOtherMaritalStatus.Size = New System.Drawing.Size(129, 20)
        Me.TxtOtherMaritalStatus.TabIndex = 7
        '
        'LblOtherMaritalStatus
        '
        Me.LblOtherMaritalStatus.Location = New System.Drawing.Point(15, 203)
        Me.LblOtherMaritalStatus.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblOtherMaritalStatus.Name = "LblOtherMaritalStatus"
        Me.LblOtherMaritalStatus.Size = New System.Drawing.Size(104, 13)
        Me.LblOtherMaritalStatus.TabIndex = 113
        Me.LblOtherMaritalStatus.Text = "LblOtherMaritalStatus"
        '
        'dtDOB
        '
        Me.dtDOB.EditValue = Nothing
        Me.dtDOB.Location = New System.Drawing.Point(119, 249)
        Me.dtDOB.Name = "dtDOB"
        Me.dtDOB.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtDOB.Properties.Appearance.Options.UseBackColor = True
        Me.dtDOB.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDOB.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDOB.Size = New System.Drawing.Size(129, 20)
        ToolTipTitleItem1.Text = "Start Date"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Please Select a Start Date."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.dtDOB.SuperTip = SuperToolTip1
        Me.dtDOB.TabIndex = 9
        '
        'GroupControlIndividualRelation
        '
        Me.GroupControlIndividualRelation.Controls.Add(Me.TxtOtherRelation)
        Me.GroupControlIndividualRelation.Controls.Add(Me.CmbRelatedRelationship)
        Me.GroupControlIndividualRelation.Controls.Add(Me.TxtRelatedName)
        Me.GroupControlIndividualRelation.Controls.Add(Me.LblRelatedRelationship)
        Me.GroupControlIndividualRelation.Controls.Add(Me.LblRelatedName)
        Me.GroupControlIndividualRelation.Controls.Add(Me.TextBox1)
        Me.GroupControlIndividualRelation.Controls.Add(Me.RadioGroup1)
        Me.GroupControlIndividualRelation.Location = New System.Drawing.Point(3, 275)
        Me.GroupControlIndividualRelation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControlIndividualRelation.Name = "GroupControlIndividualRelation"
        Me.GroupControlIndividualRelation.Size = New System.Drawing.Size(762, 98)
        Me.GroupControlIndividualRelation.TabIndex = 112
        Me.GroupControlIndividualRelation.Text = "GroupControlIndividualRelation"
        '
        'TxtOtherRelation
        '
        Me.TxtOtherRelation.Location = New System.Drawing.Point(300, 74)
        Me.TxtOtherRelation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtOtherRelation.Name = "TxtOtherRelation"
        Me.TxtOtherRelation.Size = New System.Drawing.Size(129, 20)
        Me.TxtOtherRelation.TabIndex = 32
        '
        'CmbRelatedRelationship
        '
        Me.CmbRelatedRelationship.Location = New System.Drawing.Point(116, 74)
        Me.CmbRelatedRelationship.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbRelatedRelationship.Name = "CmbRelatedRelationship"
        Me.CmbRelatedRelationship.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CmbRelatedRelationship.Properties.Appearance.Options.UseBackColor = True
        Me.CmbRelatedRelationship.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbRelatedRelationship.Properties.Items.AddRange(New Object() {"Spouse", "Parent", "Friend", "Other"})
        Me.CmbRelatedRelationship.Size = New System.Drawing.Size(168, 20)
        Me.CmbRelatedRelationship.TabIndex = 31
        '
        'TxtRelatedName
        '
        Me.TxtRelatedName.Location = New System.Drawing.Point(116, 46)
        Me.TxtRelatedName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtRelatedName.Name = "TxtRelatedName"
        Me.TxtRelatedName.Size = New System.Drawing.Size(168, 20)
        Me.TxtRelatedName.TabIndex = 30
        '
        'LblRelatedRelationship
        '
        Me.LblRelatedRelationship.Location = New System.Drawing.Point(11, 76)
        Me.LblRelatedRelationship.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblRelatedRelationship.Name = "LblRelatedRelationship"
        Me.LblRelatedRelationship.Size = New System.Drawing.Size(108, 13)
        Me.LblRelatedRelationship.TabIndex = 3
        Me.LblRelatedRelationship.Text = "LblRelatedRelationship"
        '
        'LblRelatedName
        '
        Me.LblRelatedName.Location = New System.Drawing.Point(11, 48)
        Me.LblRelatedName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblRelatedName.Name = "LblRelatedName"
        Me.LblRelatedName.Size = New System.Drawing.Size(77, 13)
        Me.LblRelatedName.TabIndex = 2
        Me.LblRelatedName.Text = "LblRelatedName"
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(11, 27)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(508, 14)
        Me.TextBox1.TabIndex = 23
        Me.TextBox1.Text = "Are you related to any director, employee or fund manager of the company?"
        '
        'RadioGroup1
        '
        Me.RadioGroup1.Location = New System.Drawing.Point(529, 19)
        Me.RadioGroup1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Yes"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "No")})
        Me.RadioGroup1.Size = New System.Drawing.Size(122, 29)
        Me.RadioGroup1.TabIndex = 29
        '
        'GroupControlMailingAdd
        '
        Me.GroupControlMailingAdd.Controls.Add(Me.CmbMailCity)
        Me.GroupControlMailingAdd.Controls.Add(Me.CmbMailState)
        Me.GroupControlMailingAdd.Controls.Add(Me.CMBMailCountry)
        Me.GroupControlMailingAdd.Controls.Add(Me.TxtMailingPostcode)
        Me.GroupControlMailingAdd.Controls.Add(Me.TxtMailingAddress)
        Me.GroupControlMailingAdd.Controls.Add(Me.LblMailingCity)
        Me.GroupControlMailingAdd.Controls.Add(Me.LblMailingState)
        Me.GroupControlMailingAdd.Controls.Add(Me.LblMailingCountry)
        Me.GroupControlMailingAdd.Controls.Add(Me.LblMailingPostcode)
        Me.GroupControlMailingAdd.Controls.Add(Me.LblMailingAddress)
        Me.GroupControlMailingAdd.Location = New System.Drawing.Point(4, 401)
        Me.GroupControlMailingAdd.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControlMailingAdd.Name = "GroupControlMailingAdd"
        Me.GroupControlMailingAdd.Size = New System.Drawing.Size(389, 148)
        Me.GroupControlMailingAdd.TabIndex = 111
        Me.GroupControlMailingAdd.Text = "GroupControlMailingAdd"
        '
        'CmbMailCity
        '
        Me.CmbMailCity.Location = New System.Drawing.Point(124, 121)
        Me.CmbMailCity.Name = "CmbMailCity"
        Me.CmbMailCity.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbMailCity.Properties.AcceptEditorTextAsNewValue = DevExpress.Utils.DefaultBoolean.[True]
        Me.CmbMailCity.Properties.Appearance.Options.UseBackColor = True
        Me.CmbMailCity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbMailCity.Properties.DropDownRows = 8
        Me.CmbMailCity.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbMailCity.Properties.HotTrackItems = False
        Me.CmbMailCity.Properties.NullText = ""
        Me.CmbMailCity.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbMailCity.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbMailCity.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbMailCity.Size = New System.Drawing.Size(256, 20)
        Me.CmbMailCity.TabIndex = 38
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpIndividual.SetValidationRule(Me.CmbMailCity, ConditionValidationRule1)
        '
        'CmbMailState
        '
        Me.CmbMailState.Location = New System.Drawing.Point(124, 98)
        Me.CmbMailState.Name = "CmbMailState"
        Me.CmbMailState.Properties.AcceptEditorTextAsNewValue = DevExpress.Utils.DefaultBoolean.[True]
        Me.CmbMailState.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbMailState.Properties.Appearance.Options.UseBackColor = True
        Me.CmbMailState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbMailState.Properties.DropDownRows = 8
        Me.CmbMailState.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbMailState.Properties.HotTrackItems = False
        Me.CmbMailState.Properties.NullText = ""
        Me.CmbMailState.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbMailState.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbMailState.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbMailState.Size = New System.Drawing.Size(256, 20)
        Me.CmbMailState.TabIndex = 37
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpIndividual.SetValidationRule(Me.CmbMailState, ConditionValidationRule2)
        '
        'CMBMailCountry
        '
        Me.CMBMailCountry.Location = New System.Drawing.Point(124, 74)
        Me.CMBMailCountry.Name = "CMBMailCountry"
        Me.CMBMailCountry.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CMBMailCountry.Properties.Appearance.Options.UseBackColor = True
        Me.CMBMailCountry.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CMBMailCountry.Properties.DropDownRows = 8
        Me.CMBMailCountry.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CMBMailCountry.Properties.HotTrackItems = False
        Me.CMBMailCountry.Properties.NullText = ""
        Me.CMBMailCountry.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CMBMailCountry.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CMBMailCountry.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CMBMailCountry.Size = New System.Drawing.Size(256, 20)
        Me.CMBMailCountry.TabIndex = 36
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpIndividual.SetValidationRule(Me.CMBMailCountry, ConditionValidationRule3)
        '
        'TxtMailingPostcode
        '
        Me.TxtMailingPostcode.Location = New System.Drawing.Point(124, 50)
        Me.TxtMailingPostcode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtMailingPostcode.Name = "TxtMailingPostcode"
        Me.TxtMailingPostcode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtMailingPostcode.Properties.Appearance.Options.UseBackColor = True
        Me.TxtMailingPostcode.Size = New System.Drawing.Size(256, 20)
        Me.TxtMailingPostcode.TabIndex = 35
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpIndividual.SetValidationRule(Me.TxtMailingPostcode, ConditionValidationRule4)
        '
        'TxtMailingAddress
        '
        Me.TxtMailingAddress.Location = New System.Drawing.Point(124, 26)
        Me.TxtMailingAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtMailingAddress.Name = "TxtMailingAddress"
        Me.TxtMailingAddress.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtMailingAddress.Properties.Appearance.Options.UseBackColor = True
        Me.TxtMailingAddress.Size = New System.Drawing.Size(256, 20)
        Me.TxtMailingAddress.TabIndex = 34
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.dvpIndividual.SetValidationRule(Me.TxtMailingAddress, ConditionValidationRule5)
        '
        'LblMailingCity
        '
        Me.LblMailingCity.Location = New System.Drawing.Point(10, 124)
        Me.LblMailingCity.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblMailingCity.Name = "LblMailingCity"
        Me.LblMailingCity.Size = New System.Drawing.Size(64, 13)
        Me.LblMailingCity.TabIndex = 9
        Me.LblMailingCity.Text = "LblMailingCity"
        '
        'LblMailingState
        '
        Me.LblMailingState.Location = New System.Drawing.Point(10, 101)
        Me.LblMailingState.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblMailingState.Name = "LblMailingState"
        Me.LblMailingState.Size = New System.Drawing.Size(71, 13)
        Me.LblMailingState.TabIndex = 8
        Me.LblMailingState.Text = "LblMailingState"
        '
        'LblMailingCountry
        '
        Me.LblMailingCountry.Location = New System.Drawing.Point(10, 76)
        Me.LblMailingCountry.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblMailingCountry.Name = "LblMailingCountry"
        Me.LblMailingCountry.Size = New System.Drawing.Size(84, 13)
        Me.LblMailingCountry.TabIndex = 7
        Me.LblMailingCountry.Text = "LblMailingCountry"
        '
        'LblMailingPostcode
        '
        Me.LblMailingPostcode.Location = New System.Drawing.Point(10, 53)
        Me.LblMailingPostcode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblMailingPostcode.Name = "LblMailingPostcode"
        Me.LblMailingPostcode.Size = New System.Drawing.Size(89, 13)
        Me.LblMailingPostcode.TabIndex = 6
        Me.LblMailingPostcode.Text = "LblMailingPostcode"
        '
        'LblMailingAddress
        '
        Me.LblMailingAddress.Location = New System.Drawing.Point(10, 28)
        Me.LblMailingAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblMailingAddress.Name = "LblMailingAddress"
        Me.LblMailingAddress.Size = New System.Drawing.Size(84, 13)
        Me.LblMailingAddress.TabIndex = 5
        Me.LblMailingAddress.Text = "LblMailingAddress"
        '
        'GroupControlAdd
        '
        Me.GroupControlAdd.Controls.Add(Me.CmbCity)
        Me.GroupControlAdd.Controls.Add(Me.CmbState)
        Me.GroupControlAdd.Controls.Add(Me.CmbCountry)
        Me.GroupControlAdd.Controls.Add(Me.TxtPostcode)
        Me.GroupControlAdd.Controls.Add(Me.TxtAddress)
        Me.GroupControlAdd.Controls.Add(Me.LblCity)
        Me.GroupControlAdd.Controls.Add(Me.LblState)
        Me.GroupControlAdd.Controls.Add(Me.LblCountry)
        Me.GroupControlAdd.Controls.Add(Me.LblPostcode)
        Me.GroupControlAdd.Controls.Add(Me.LblAddress)
        Me.GroupControlAdd.Location = New System.Drawing.Point(399, 401)
        Me.GroupControlAdd.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControlAdd.Name = "GroupControlAdd"
        Me.GroupControlAdd.Size = New System.Drawing.Size(367, 148)
        Me.GroupControlAdd.TabIndex = 110
        Me.GroupControlAdd.Text = "GroupControlAdd"
        '
        'CmbCity
        '
        Me.CmbCity.Location = New System.Drawing.Point(101, 121)
        Me.CmbCity.Name = "CmbCity"
        Me.CmbCity.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCity.Properties.AcceptEditorTextAsNewValue = DevExpress.Utils.DefaultBoolean.[True]
        Me.CmbCity.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbCity.Properties.DropDownRows = 8
        Me.CmbCity.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbCity.Properties.HotTrackItems = False
        Me.CmbCity.Properties.NullText = ""
        Me.CmbCity.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbCity.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbCity.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCity.Size = New System.Drawing.Size(256, 20)
        Me.CmbCity.TabIndex = 43
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.dvpIndividual.SetValidationRule(Me.CmbCity, ConditionValidationRule6)
        '
        'CmbState
        '
        Me.CmbState.Location = New System.Drawing.Point(101, 98)
        Me.CmbState.Name = "CmbState"
        Me.CmbState.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbState.Properties.AcceptEditorTextAsNewValue = DevExpress.Utils.DefaultBoolean.[True]
        Me.CmbState.Properties.Appearance.Options.UseBackColor = True
        Me.CmbState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbState.Properties.DropDownRows = 8
        Me.CmbState.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbState.Properties.HotTrackItems = False
        Me.CmbState.Properties.NullText = ""
        Me.CmbState.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbState.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbState.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbState.Size = New System.Drawing.Size(256, 20)
        Me.CmbState.TabIndex = 42
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.dvpIndividual.SetValidationRule(Me.CmbState, ConditionValidationRule7)
        '
        'CmbCountry
        '
        Me.CmbCountry.Location = New System.Drawing.Point(101, 74)
        Me.CmbCountry.Name = "CmbCountry"
        Me.CmbCountry.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCountry.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCountry.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbCountry.Properties.DropDownRows = 8
        Me.CmbCountry.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbCountry.Properties.HotTrackItems = False
        Me.CmbCountry.Properties.NullText = ""
        Me.CmbCountry.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbCountry.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbCountry.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCountry.Size = New System.Drawing.Size(256, 20)
        Me.CmbCountry.TabIndex = 41
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.dvpIndividual.SetValidationRule(Me.CmbCountry, ConditionValidationRule8)
        '
        'TxtPostcode
        '
        Me.TxtPostcode.Location = New System.Drawing.Point(101, 50)
        Me.TxtPostcode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtPostcode.Name = "TxtPostcode"
        Me.TxtPostcode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtPostcode.Properties.Appearance.Options.UseBackColor = True
        Me.TxtPostcode.Size = New System.Drawing.Size(256, 20)
        Me.TxtPostcode.TabIndex = 40
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.dvpIndividual.SetValidationRule(Me.TxtPostcode, ConditionValidationRule9)
        '
        'TxtAddress
        '
        Me.TxtAddress.Location = New System.Drawing.Point(101, 26)
        Me.TxtAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtAddress.Name = "TxtAddress"
        Me.TxtAddress.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtAddress.Properties.Appearance.Options.UseBackColor = True
        Me.TxtAddress.Size = New System.Drawing.Size(256, 20)
        Me.TxtAddress.TabIndex = 39
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule10.ErrorText = "This value is not valid"
        Me.dvpIndividual.SetValidationRule(Me.TxtAddress, ConditionValidationRule10)
        '
        'LblCity
        '
        Me.LblCity.Location = New System.Drawing.Point(10, 124)
        Me.LblCity.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblCity.Name = "LblCity"
        Me.LblCity.Size = New System.Drawing.Size(32, 13)
        Me.LblCity.TabIndex = 4
        Me.LblCity.Text = "LblCity"
        '
        'LblState
        '
        Me.LblState.Location = New System.Drawing.Point(10, 101)
        Me.LblState.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblState.Name = "LblState"
        Me.LblState.Size = New System.Drawing.Size(39, 13)
        Me.LblState.TabIndex = 3
        Me.LblState.Text = "LblState"
        '
        'LblCountry
        '
        Me.LblCountry.Location = New System.Drawing.Point(10, 76)
        Me.LblCountry.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblCountry.Name = "LblCountry"
        Me.LblCountry.Size = New System.Drawing.Size(52, 13)
        Me.LblCountry.TabIndex = 2
        Me.LblCountry.Text = "LblCountry"
        '
        'LblPostcode
        '
        Me.LblPostcode.Location = New System.Drawing.Point(10, 53)
        Me.LblPostcode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblPostcode.Name = "LblPostcode"
        Me.LblPostcode.Size = New System.Drawing.Size(57, 13)
        Me.LblPostcode.TabIndex = 1
        Me.LblPostcode.Text = "LblPostcode"
        '
        'LblAddress
        '
        Me.LblAddress.Location = New System.Drawing.Point(10, 28)
        Me.LblAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblAddress.Name = "LblAddress"
        Me.LblAddress.Size = New System.Drawing.Size(52, 13)
        Me.LblAddress.TabIndex = 0
        Me.LblAddress.Text = "LblAddress"
        '
        'CheckEditSameAdd
        '
        Me.CheckEditSameAdd.Location = New System.Drawing.Point(399, 379)
        Me.CheckEditSameAdd.Name = "CheckEditSameAdd"
        Me.CheckEditSameAdd.Properties.Caption = "Same as Mailing Address"
        Me.CheckEditSameAdd.Size = New System.Drawing.Size(197, 18)
        Me.CheckEditSameAdd.TabIndex = 33
        '
        'CmbEstimatedNetWorth
        '
        Me.CmbEstimatedNetWorth.Location = New System.Drawing.Point(619, 125)
        Me.CmbEstimatedNetWorth.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbEstimatedNetWorth.Name = "CmbEstimatedNetWorth"
        Me.CmbEstimatedNetWorth.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEstimatedNetWorth.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEstimatedNetWorth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbEstimatedNetWorth.Properties.Items.AddRange(New Object() {"RM300,001 to RM400,000", "RM400,001 to RM500,000", "RM500,001 to RM3,000,000", "Above RM3,000,000"})
        Me.CmbEstimatedNetWorth.Size = New System.Drawing.Size(147, 20)
        Me.CmbEstimatedNetWorth.TabIndex = 24
        '
        'CmbRisk
        '
        Me.CmbRisk.Location = New System.Drawing.Point(619, 101)
        Me.CmbRisk.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbRisk.Name = "CmbRisk"
        Me.CmbRisk.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CmbRisk.Properties.Appearance.Options.UseBackColor = True
        Me.CmbRisk.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbRisk.Properties.Items.AddRange(New Object() {"Low", "Medium", "High"})
        Me.CmbRisk.Size = New System.Drawing.Size(147, 20)
        Me.CmbRisk.TabIndex = 23
        '
        'CmbAnnualIncome
        '
        Me.CmbAnnualIncome.Location = New System.Drawing.Point(619, 201)
        Me.CmbAnnualIncome.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbAnnualIncome.Name = "CmbAnnualIncome"
        Me.CmbAnnualIncome.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbAnnualIncome.Properties.Appearance.Options.UseBackColor = True
        Me.CmbAnnualIncome.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbAnnualIncome.Properties.Items.AddRange(New Object() {"Up to RM50,000", "RM50,001 to RM100,000", "RM100,001 to RM300,000", "Above RM300,000"})
        Me.CmbAnnualIncome.Size = New System.Drawing.Size(147, 20)
        Me.CmbAnnualIncome.TabIndex = 27
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule11.ErrorText = "This value is not valid"
        Me.dvpIndividual.SetValidationRule(Me.CmbAnnualIncome, ConditionValidationRule11)
        '
        'cmbSourceIncome
        '
        Me.cmbSourceIncome.Location = New System.Drawing.Point(619, 151)
        Me.cmbSourceIncome.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbSourceIncome.Name = "cmbSourceIncome"
        Me.cmbSourceIncome.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbSourceIncome.Properties.Appearance.Options.UseBackColor = True
        Me.cmbSourceIncome.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSourceIncome.Properties.Items.AddRange(New Object() {"Business", "Investment", "Employment", "Savings", "Inheritance", "Others"})
        Me.cmbSourceIncome.Size = New System.Drawing.Size(147, 20)
        Me.cmbSourceIncome.TabIndex = 25
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "This value is not valid"
        Me.dvpIndividual.SetValidationRule(Me.cmbSourceIncome, ConditionValidationRule12)
        '
        'CmbOccupation
        '
        Me.CmbOccupation.Location = New System.Drawing.Point(357, 201)
        Me.CmbOccupation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbOccupation.Name = "CmbOccupation"
        Me.CmbOccupation.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbOccupation.Properties.Appearance.Options.UseBackColor = True
        Me.CmbOccupation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbOccupation.Properties.Items.AddRange(New Object() {"Student", "Clerical", "Executive", "Managerial", "Sr Management", "Director", "Businessman", "Housewife", "Pensioner", "Professional(Dr/Lawyers/Engineer)", "Others"})
        Me.CmbOccupation.Size = New System.Drawing.Size(129, 20)
        Me.CmbOccupation.TabIndex = 17
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule13.ErrorText = "This value is not valid"
        Me.dvpIndividual.SetValidationRule(Me.CmbOccupation, ConditionValidationRule13)
        '
        'CmbReligion
        '
        Me.CmbReligion.Location = New System.Drawing.Point(357, 176)
        Me.CmbReligion.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbReligion.Name = "CmbReligion"
        Me.CmbReligion.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbReligion.Properties.Appearance.Options.UseBackColor = True
        Me.CmbReligion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbReligion.Properties.Items.AddRange(New Object() {"Islam", "Buddhist", "Christian", "Hindu", "Others"})
        Me.CmbReligion.Size = New System.Drawing.Size(129, 20)
        Me.CmbReligion.TabIndex = 16
        ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule14.ErrorText = "This value is not valid"
        Me.dvpIndividual.SetValidationRule(Me.CmbReligion, ConditionValidationRule14)
        '
        'CMBNationality
        '
        Me.CMBNationality.Location = New System.Drawing.Point(357, 76)
        Me.CMBNationality.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CMBNationality.Name = "CMBNationality"
        Me.CMBNationality.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CMBNationality.Properties.Appearance.Options.UseBackColor = True
        Me.CMBNationality.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBNationality.Properties.Items.AddRange(New Object() {"Malaysia, Bumiputera", "Malaysian, Non Bumiputera", "Non Malaysian", "Others(US Citizen/Resident/Permanent Resident/Green Card Holder)"})
        Me.CMBNationality.Size = New System.Drawing.Size(129, 20)
        Me.CMBNationality.TabIndex = 12
        ConditionValidationRule15.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule15.ErrorText = "This value is not valid"
        Me.dvpIndividual.SetValidationRule(Me.CMBNationality, ConditionValidationRule15)
        '
        'CmbBirthTown
        '
        Me.CmbBirthTown.Location = New System.Drawing.Point(357, 151)
        Me.CmbBirthTown.Name = "CmbBirthTown"
        Me.CmbBirthTown.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbBirthTown.Properties.Appearance.Options.UseBackColor = True
        Me.CmbBirthTown.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbBirthTown.Properties.DropDownRows = 8
        Me.CmbBirthTown.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbBirthTown.Properties.HotTrackItems = False
        Me.CmbBirthTown.Properties.NullText = ""
        Me.CmbBirthTown.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbBirthTown.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
    End Sub

End Class
